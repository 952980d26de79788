' A Windows form for CSIR files: it loads charger and ADC configuration files, writes CSIR
' reports, compares two CSIR files in a diff window, reads the CSIR bytes back from a part, and
' turns a typed CSIR number into two register bytes. The form load step gets the shared frmCharger
' and frmADC instances, which the checksum displays and the register reads use later. The Tag
' values of lblR9F1 and lblR9F2 pass the two register bytes from the part reader or from
' UpdateRegisters to each print and compare path. lblCSIRFileName carries the CSIR name the same
' way. _intSuccess holds the last status code.
Imports System.IO
Public Class frmCreateVerifyCSIR
    Private fCharger As frmCharger
    Private fADC As frmADC
    ''' <summary>
    ''' Status of the last action: 0 means success; -3 means a missing hex file, -4 an empty file
    ''' box, -5 files not loaded, -6 a missing file or customer name, and -7 a failed CSIR print.
    ''' GenerateCSIRCompareFile reads it to decide whether to write its compare file.
    ''' </summary>
    Private _intSuccess As Integer
    ''' <summary>
    ''' Defaults to "SMB1380" until optPart_CheckedChanged picks the other part.
    ''' </summary>
    Private _strPartSelect As String = "SMB1380"

    Property PartSelect_CSIR() As String
        Set(ByVal selected As String)
            _strPartSelect = selected
        End Set
        Get
            Return _strPartSelect
        End Get
    End Property

    Private Sub frmVerifyCSIR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Both form instances stay in fields for the form's lifetime, so the checksum labels and
        ' the register readers use the same charger and ADC forms the controller holds.
        fCharger = CType(clsProjectGlobals.Controller.GetFormInstance(frmCharger.Name, True), frmCharger)
        fADC = CType(clsProjectGlobals.Controller.GetFormInstance(frmADC.Name, True), frmADC)
        LoadCombos()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Checks both boxes before loading either file, so a bad ADC path stops the step before the
    ''' charger file is loaded. An empty box sets -4 and a missing file sets -3.
    ''' </summary>
    Private Sub cmdLoadSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadSettings.Click
        Dim strFN As String
        If Not txtHexFileCharger.Text.Length = 0 Then
            Dim strNewValue As String
            strNewValue = txtHexFileCharger.Text.Trim
            If System.IO.File.Exists(strNewValue) Then
            Else
                MsgBox("Charger Hex file does not exist")
                _intSuccess = -3
                Exit Sub
            End If
        Else
            MsgBox("Charger Select hex file")
            _intSuccess = -4
            Exit Sub
        End If

        If Not txtHexFileADC.Text.Length = 0 Then
            strFN = txtHexFileADC.Text.Trim
            If System.IO.File.Exists(strFN) Then
            Else
                MsgBox("ADC Hex file does not exist")
                _intSuccess = -3
                Exit Sub
            End If
        Else
            MsgBox("ADC Select hex file")
            _intSuccess = -4
            Exit Sub
        End If

        clsProjectGlobals.Controller.LoadHexFileCharger(txtHexFileCharger.Text)
        clsProjectGlobals.Controller.LoadHexFileADC(txtHexFileADC.Text)
        ' The checksums are read from the charger and ADC forms after both loads, so they reflect
        ' the files just loaded.
        Me.lblChecksum.Text = "Charger checksum: " & fCharger.GUICheckSum & vbNewLine & _
            "ADC checksum: " & fADC.GUICheckSum
    End Sub


    Private Sub cmdCreateCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateCSIR.Click
        ' The checksums stay Nothing until a file has been loaded, so this check makes Load
        ' Settings a required first step before a CSIR can be created.
        If IsNothing(fCharger.GUICheckSum) Or IsNothing(fADC.GUICheckSum) Then
            MsgBox("Please load file" & vbNewLine & _
                           "'Click the Load Settings From Selected Files' button to load files")
            _intSuccess = -5
            Exit Sub
        End If
        'Select Location of file to print
        Dim strFN As String = ""
        Dim strDir As String
        Dim s As String
        s = sender.name.ToString.ToUpper

        ' Both sides are upper-cased, so the button name is matched without regard to case.
        If s = "cmdCreateCSIR".ToUpper Then
            strFN = clsProjectGlobals.Controller.GetFileNameFromUser("Select path: ", Me.lblCSIRFileName.Text)
        ElseIf s = "cmdVerifyCSIR".ToUpper Then
            strDir = My.Application.Info.DirectoryPath
            Select Case clsProjectGlobals.gI2CType
                Case clsProjectGlobals.I2CType.USB_He
                    ' String.Replace only changes the path when the build folder name appears in
                    ' it. Otherwise the path passes through unchanged.
                    strFN = strDir.Replace("bin\x86\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIRVerification\_" & Me.lblCSIRFileName.Text & "_" & sender.tag & ".txt")
                Case clsProjectGlobals.I2CType.USB_Rio
                    strDir = strDir.Replace("bin\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIRVerification\_" & Me.lblCSIRFileName.Text & "_" & sender.tag & ".txt")
                Case Else
                    strDir = strDir & "\CSIR_Files"
            End Select
        End If

        ' Both a destination file name and a non-blank customer name are required. If either is
        ' empty, nothing is written and the status becomes -6.
        If strFN.Length <> 0 And txtCustomerName.Text.Trim.Length <> 0 Then
            ' Only the file name's extension part changes, so a dot in a folder name stays. For
            ' example, "C:\j.doe\CSIR_12.txt" becomes "C:\j.doe\CSIR_12_Text.txt".
            Dim txtFN As String = IO.Path.ChangeExtension(strFN, Nothing) & "_Text" & IO.Path.GetExtension(strFN)
            Dim cusFN As String = IO.Path.ChangeExtension(strFN, Nothing) & "_Customer_Text" & IO.Path.GetExtension(strFN)

            ' A two-element array: element 0 is the first CSIR register byte and element 1 is the
            ' second. Val reads the number from each label's Tag.
            Dim R9F As Integer()
            ReDim R9F(1)
            R9F(0) = CInt(Val(lblR9F1.Tag))
            R9F(1) = CInt(Val(lblR9F2.Tag))

            ' The two extra text files are written only when PrintCSIR returns zero or more. The
            ' text file and the customer file differ only in their name and in the final flag
            ' passed to PrintFile.
            If clsProjectGlobals.Controller.PrintCSIR(strFN, txtCustomerName.Text, Me.lblCSIRFileName.Text, R9F, True, PartSelect_CSIR) >= 0 Then
                Dim cP As New clsPrint
                cP.PrintFile(txtFN, "", Me.lblCSIRFileName.Text, R9F, PartSelect_CSIR, True)
                cP = Nothing
                Dim cP1 As New clsPrint
                cP1.PrintFile(cusFN, "", Me.lblCSIRFileName.Text, R9F, PartSelect_CSIR, False)
                cP1 = Nothing
            Else
                _intSuccess = -7
            End If
        Else
            MsgBox("Enter a valid file name, customer name")
            _intSuccess = -6
        End If
    End Sub
    ''' <summary>
    ''' If the dialog is cancelled or fails, strfilename stays empty and the box is cleared.
    ''' </summary>
    Private Sub cmdSelectHexFileCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectHexFileCharger.Click
        Dim strfilename As String = ""
        Try
            ' This uses the main form's shared OpenFileDialog1, so the filter and title set here
            ' remain on that dialog afterwards.
            With frmMain.OpenFileDialog1
                .FileName = strfilename
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                .Title = "Select charger configuration file: "
                If .ShowDialog() = DialogResult.OK Then
                    strfilename = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Me.txtHexFileCharger.Text = strfilename
    End Sub
    Private Sub cmdSelectHexFileADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectHexFileADC.Click
        Dim strfilename As String = ""
        Try
            With frmMain.OpenFileDialog1
                .FileName = strfilename
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                .Title = "Select ADC configuration file: "
                If .ShowDialog() = DialogResult.OK Then
                    strfilename = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Me.txtHexFileADC.Text = strfilename
    End Sub
    Private Sub cmdVerifyCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyCSIR.Click
        Dim fDiff As frmDiff

        Try
            Dim strDir As String
            strDir = My.Application.Info.DirectoryPath
            Select Case clsProjectGlobals.gI2CType
                Case clsProjectGlobals.I2CType.USB_He
                    strDir = strDir.Replace("bin\x86\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIRVerification")
                Case clsProjectGlobals.I2CType.USB_Rio
                    strDir = strDir.Replace("bin\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIRVerification")
                Case Else
                    strDir = strDir & "\CSIRVerification"
            End Select
            ' Creates the verification folder when it is missing, so later file writes under this
            ' path do not fail on a missing directory.
            If Not Directory.Exists(strDir) Then
                IO.Directory.CreateDirectory(strDir)
            End If

            Dim strFN1, strFN2, strN1, strN2 As String

            ' Both lists need a selection. Setting _intSuccess to 0 here lets the "Read Part"
            ' choice, which leaves the status untouched, go on to write its compare file.
            If Not IsNothing(cboCompare1.SelectedItem) And Not IsNothing(cboCompare2.SelectedItem) Then
                _intSuccess = 0
            Else
                MsgBox("Select files")
                Exit Sub
            End If

            strN1 = cboCompare1.SelectedItem.ToString
            ' Each selection is turned into a text file before the diff opens. When loading fails,
            ' the returned name is empty and is still passed to frmDiff.
            strFN1 = GenerateCSIRCompareFile(strN1)
            strN2 = cboCompare2.SelectedItem.ToString
            strFN2 = GenerateCSIRCompareFile(strN2)

            fDiff = New frmDiff(strFN1, strFN2, strN1, strN2)
            fDiff.Show()

        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the chosen CSIR in one of three ways: from a browse dialog, from the part itself, or
    ''' from the named file in CSIR_Files. It then prints the result to a time-stamped compare file
    ''' and returns that file's path, or "" when the load status is not 0.
    ''' </summary>
    Private Function GenerateCSIRCompareFile(ByVal strSelectionName As String) As String
        Dim strBaseFN As String = My.Application.Info.DirectoryPath
        Select Case clsProjectGlobals.gI2CType
            Case clsProjectGlobals.I2CType.USB_He
                strBaseFN = strBaseFN.Replace("bin\x86\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
            Case clsProjectGlobals.I2CType.USB_Rio
                strBaseFN = strBaseFN.Replace("bin\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
            Case Else
                strBaseFN = strBaseFN & "\CSIR_Files"
        End Select
        Dim strDestFN As String
        If strSelectionName.Contains("Browse...") Then
            Dim cs As New clsSecondaryController
            _intSuccess = cs.LoadCSIR("")
        ElseIf strSelectionName.Contains("Read Part") Then
            ' Reading the part refreshes lblCSIRFileName and the register tags that the PrintFile
            ' call below uses.
            cmdReadOTP_Click(Nothing, Nothing)
        Else
            Dim cs As New clsSecondaryController
            _intSuccess = cs.LoadCSIR(strBaseFN & "\" & strSelectionName)
        End If
        If _intSuccess = 0 Then
            Dim cP As New clsPrint
            ' The tick count makes each compare file name distinct. For example,
            ' "...\SMB1380_TF_GUI\CSIR_Files" becomes
            ' "...\SMB1380_TF_GUI\CSIRVerification<ticks>_Compare.txt".
            strDestFN = strBaseFN.Replace("CSIR_Files", "CSIRVerification" & Now.Ticks.ToString & "_Compare.txt")
            cP.PrintFile(strDestFN, "", Me.lblCSIRFileName.Text, New Integer() {CInt(lblR9F1.Tag), CInt(lblR9F2.Tag)}, PartSelect_CSIR, True)
            cP = Nothing
            Return strDestFN
        Else
            Return ""
        End If
    End Function
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim R9F As Integer()
            ReDim R9F(1)
            R9F(0) = CInt(Val(lblR9F1.Tag))
            R9F(1) = CInt(Val(lblR9F2.Tag))
            ' Holding Shift while clicking changes the first argument passed to PrintFile. Any
            ' exception from the print is ignored.
            clsProjectGlobals.Controller.PrintFile(My.Computer.Keyboard.ShiftKeyDown, False, False, R9F)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Lists the *.txt files in the CSIR_Files folder, if there is one, then "Browse...".
    ''' </summary>
    Private Sub LoadCombos()
        Try
            Dim dir As String
            dir = My.Application.Info.DirectoryPath
            Select Case clsProjectGlobals.gI2CType
                Case clsProjectGlobals.I2CType.USB_He
                    dir = dir.Replace("bin\x86\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
                Case clsProjectGlobals.I2CType.USB_Rio
                    dir = dir.Replace("bin\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
                Case Else
                    dir = dir & "\CSIR_Files"
            End Select


            ' This only changes dir when the path contains the executable's file name.
            dir = dir.Replace(System.Reflection.Assembly.GetExecutingAssembly().GetName.Name + ".exe", "CSIR_Files")
            Dim ddir As DirectoryInfo
            Dim rgFiles As FileInfo()
            Dim fi As FileInfo
            ddir = New DirectoryInfo(dir)
            ' A missing folder gives an empty list, so the combos still get their fixed entries.
            rgFiles = If(ddir.Exists, ddir.GetFiles("*.txt"), New FileInfo() {})
            For Each fi In rgFiles
                cboCSIRs.Items.Add(fi.Name)
                cboCompare1.Items.Add(fi.Name)
                cboCompare2.Items.Add(fi.Name)
            Next
            ' Items are only ever added, never cleared, so calling this a second time would list
            ' every file twice. "Read Part" is offered only in the first compare list.
            cboCSIRs.Items.Add("Browse...")
            cboCompare1.Items.Add("Browse...")
            cboCompare2.Items.Add("Browse...")
            cboCompare1.Items.Add("Read Part")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The order matters: the slave address is found first, then the charger and ADC registers are
    ''' read, then the two CSIR bytes. Reg must hold at least two bytes. Reg(0) is the low byte and
    ''' Reg(1) the high byte.
    ''' </summary>
    Private Sub cmdReadOTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadOTP.Click
        clsProjectGlobals.Controller.FindSlaveAddress()
        Dim MyChargerReadWrite As New clsReadWriteCharger(fCharger)
        MyChargerReadWrite.ReadRegistersCharger()
        Dim MyADCReadWrite As New clsReadWriteADC(fADC)
        MyADCReadWrite.ReadRegistersADC()
        Dim Reg() As Byte = clsProjectGlobals.Controller.ReadCSIRFromPart
        Dim fn As String = clsProjectGlobals.Controller.GetCSIRNameFromReg(Reg(0), Reg(1), _strPartSelect)
        lblCSIRFileName.Text = fn
        ' Each byte is shown as two hex digits. For example, a byte of 10 gives "0x0A". The raw
        ' byte goes into Tag for later printing.
        Me.lblR9F1.Text = "MISC_CSIR_7_0 = 0x" + Hex(Reg(0)).PadLeft(2, "0"c)
        Me.lblR9F1.Tag = Reg(0)
        Me.lblR9F2.Text = "MISC_CSIR_15_8 = 0x" + Hex(Reg(1)).PadLeft(2, "0"c)
        Me.lblR9F2.Tag = Reg(1)
        Me.lblChecksumFile.Text = "Charger checksum: " & fCharger.GUICheckSum & vbNewLine & _
            "ADC checksum: " & fADC.GUICheckSum & vbNewLine & fn
    End Sub

    ''' <summary>
    ''' Splits the number in txtCSIRNum into two bytes and shows them on the labels. Register 1
    ''' takes the second element returned and register 2 takes the first.
    ''' </summary>
    Private Sub UpdateRegisters()
        Dim strFile As String
        Dim CSIRNumber As Byte()
        Dim RegF1, RegF2 As Integer


        RegF1 = 0
        RegF2 = 0
        Dim objCSIR As New clsCSIR
        strFile = "00"
        CSIRNumber = objCSIR.GetCSIRNumberFromText(txtCSIRNum.Value.ToString)

        If (CSIRNumber(0) >= 0) And (CSIRNumber(1) >= 0) Then
            RegF1 = CSIRNumber(1)
            RegF2 = CSIRNumber(0)
            Me.lblCSIRFileName.Text = txtCSIRNum.Value.ToString
            Me.lblR9F1.Text = "CSIR Register 1 = 0x" + Hex(RegF1).PadLeft(2, "0"c)
            Me.lblR9F1.Tag = RegF1
            Me.lblR9F2.Text = "CSIR Register 2 = 0x" + Hex(RegF2).PadLeft(2, "0"c)
            Me.lblR9F2.Tag = RegF2
            ' The Tag joins the two bytes as four hex digits. For example, RegF1 = 0x12 and RegF2
            ' = 0x03 give "1203".
            Me.lblCSIRValueInFGOTP.Tag = Hex(RegF1).PadLeft(2, "0"c) & Hex(RegF2).PadLeft(2, "0"c)
            Me.lblCSIRValueInFGOTP.Text = "CSIR value to burn in MISC OTP: " & _
                vbNewLine & "Register 9F1 = " & Hex(RegF1).PadLeft(2, "0"c) & "" & vbNewLine & "Register 9F2 = " & Hex(RegF2).PadLeft(2, "0"c)
        Else
            MsgBox("Invalid CSIR number")
        End If
    End Sub
    ''' <summary>
    ''' Loads the selected CSIR, from a browse dialog or from CSIR_Files, and then shows the
    ''' checksums with the name currently held in lblCSIRFileName. Any exception shows a generic
    ''' "Error".
    ''' </summary>
    Private Sub cmdLoadExistingCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadExistingCSIR.Click
        Try
            If Not IsNothing(Me.cboCSIRs.SelectedItem) Then
                Dim fn As String
                If Me.cboCSIRs.SelectedItem.ToString.Contains("Browse...") Then
                    Dim cs As New clsSecondaryController
                    cs.LoadCSIR("")
                Else
                    Dim strBaseFN As String = My.Application.Info.DirectoryPath
                    Select Case clsProjectGlobals.gI2CType
                        Case clsProjectGlobals.I2CType.USB_He
                            strBaseFN = strBaseFN.Replace("bin\x86\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
                        Case clsProjectGlobals.I2CType.USB_Rio
                            strBaseFN = strBaseFN.Replace("bin\Debug", "EVK_GUIS\SMB1380_TF_GUI\CSIR_Files")
                        Case Else
                            strBaseFN = strBaseFN & "\CSIR_Files"
                    End Select
                    Dim strFn As String = ""

                    If Not IsNothing(Me.cboCSIRs.SelectedItem) Then
                        strFn = cboCSIRs.SelectedItem.ToString
                    Else
                        Exit Sub
                    End If

                    Dim cs As New clsSecondaryController
                    cs.LoadCSIR(strBaseFN & "\" & strFn)
                End If
                fn = Me.lblCSIRFileName.Text
                Me.lblChecksumFile.Text = "Charger checksum: " & fCharger.GUICheckSum & vbNewLine & _
                    "ADC checksum: " & fADC.GUICheckSum & vbNewLine & fn
            End If
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub

    ''' <summary>
    ''' Both part buttons share this handler. The part name is set before the registers are
    ''' recalculated.
    ''' </summary>
    Private Sub optPart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPart1380.CheckedChanged, optPart1381.CheckedChanged
        If optPart1381.Checked = True Then
            PartSelect_CSIR = "SMB1381"
        Else
            PartSelect_CSIR = "SMB1380"
        End If
        UpdateRegisters()
    End Sub

    ''' <summary>
    ''' Each change of the CSIR number recalculates the register bytes and labels at once.
    ''' </summary>
    Private Sub txtCSIRNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSIRNum.ValueChanged
        UpdateRegisters()
    End Sub
End Class
