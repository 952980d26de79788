''' <summary>
''' CSIR tools (frmCreateVerifyCSIR, clsCSIR, clsPrint.PrintFile, frmDiff) and register data
''' files (frmLoadDataFile, clsLoadDataFile), in engineering mode, against the dongle stand-in.
''' Where the compare test needs CSIRs, it calls the code that Create CSIR runs once a path is chosen.
''' </summary>
Public Class CsirDataFileTests

    ''' <summary>
    ''' Charger settings file with one register, 01050, set to 5A. LoadSettings feeds it to the
    ''' form, and Reg(&amp;H1050) reads it back as &amp;H5A. The compare test swaps that 5A for 3C,
    ''' and this is the only place the text holds 5A.
    ''' </summary>
    Private Const CHARGER_XML As String = "<TalvavanPMIC><Header><Part_Name>SMB1380</Part_Name><Module_Name>Charger</Module_Name><GUI_Version>1.0</GUI_Version><Tracking_Code>2.0</Tracking_Code><Charger_Checksum>0</Charger_Checksum></Header>" &
        "<ChargerConfig><Register><Address>01050</Address><Value>5A</Value></Register></ChargerConfig></TalvavanPMIC>"
    ''' <summary>
    ''' ADC settings file with register 03752 at 21, plus both thermistor blocks. Reg(&amp;H3752)
    ''' reads the value back because 0x3752 is at or above 0x3600.
    ''' </summary>
    Private Const ADC_XML As String = "<TalvavanPMIC><Header><Part_Name>SMB1380</Part_Name><Module_Name>ADC</Module_Name><GUI_Version>1.0</GUI_Version><Tracking_Code>2.0</Tracking_Code><ADC_Checksum>0</ADC_Checksum></Header>" &
        "<ADCConfig><Register><Address>03752</Address><Value>21</Value></Register></ADCConfig>" &
        "<battery_thermistor_values><R1>100</R1><RT>100</RT><Beta>4250</Beta></battery_thermistor_values><skin_thermistor_values><R1>100</R1><RT>100</RT><Beta>4250</Beta></skin_thermistor_values></TalvavanPMIC>"
    ''' <summary>
    ''' A CSIR file in the form the tools read: header lines, then [CSIR] bytes 34 and 12 for
    ''' registers 009F1 and 009F2, then one charger register and one ADC register. Loading it gives
    ''' the name CSIR_1234, and the bytes 12 (high) and 34 (low) spell that number.
    ''' </summary>
    Private Const CSIR_TEXT As String = "Part: SMB1380" & vbLf & "Customer: C" & vbLf & "CSIR: CSIR_1234" & vbLf & "[CSIR]" & vbLf & "009F1, 34" & vbLf & "009F2, 12" & vbLf &
        "[Charger]" & vbLf & "01050, 5A" & vbLf & "[ADC]" & vbLf & "03752, 21" & vbLf

    ''' <summary> Engineering mode as LoginForm1 leaves it on success, a fresh part, the CSIR form newly opened. </summary>
    Private Shared Function OpenCsirForm(ByVal strRegs As String) As frmCreateVerifyCSIR
        Dim f As frmMain = MainForm()
        ' The register file is named before the reset, so the reset's reconnect loads SMB1380_PART
        ' plus any extra lines, such as CSIR bytes already on the part.
        UseRegisters(SMB1380_PART & strRegs)
        f.cmdResetDongle.PerformClick()
        EngineeringMode(True)
        ' Clearing the default instance makes the click below build a new form, so nothing from an
        ' earlier test's form carries over. The function returns that new instance.
        SMB1380GUI.My.MyProject.Forms.frmCreateVerifyCSIR = Nothing
        f.cmdVerifyCSIR.PerformClick()
        Return SMB1380GUI.My.MyProject.Forms.frmCreateVerifyCSIR
    End Function

    ''' <summary> The CSIR_Files folder beside the program, with the file strName holding strText. </summary>
    Private Shared Function CsirFile(ByVal strName As String, ByVal strText As String) As String
        ' Files written here appear in the form's CSIR lists (cboCSIRs, cboCompare1 and
        ' cboCompare2). CreateDirectory does nothing when the folder exists, and each call
        ' overwrites the file.
        Dim strDir As String = Path.Combine(SMB1380GUI.My.MyProject.Application.Info.DirectoryPath, "CSIR_Files")
        Directory.CreateDirectory(strDir)
        File.WriteAllText(Path.Combine(strDir, strName), strText)
        Return Path.Combine(strDir, strName)
    End Function

    ''' <summary> Loads the charger and ADC settings files through Load Settings From Selected Files. </summary>
    Private Shared Sub LoadSettings(ByVal c As frmCreateVerifyCSIR, ByVal strChargerXml As String)
        ' Each path goes into its text box before the text is written, so the Load Settings click
        ' reads these temp files. The ADC file is always ADC_XML.
        c.txtHexFileCharger.Text = Path.GetTempFileName()
        File.WriteAllText(c.txtHexFileCharger.Text, strChargerXml)
        c.txtHexFileADC.Text = Path.GetTempFileName()
        File.WriteAllText(c.txtHexFileADC.Text, ADC_XML)
        ' AnswerDialogs answers OK to every box raised and returns their texts, so an empty result
        ' means the load showed no message.
        Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() c.cmdLoadSettings.PerformClick()))
    End Sub

    ''' <summary> What cmdCreateCSIR does once the user has chosen strFN. </summary>
    Private Shared Function CreateCsir(ByVal c As frmCreateVerifyCSIR, ByVal strFN As String) As Integer
        ' The two CSIR bytes come from the labels' Tags, which loading or reading a CSIR fills.
        Dim R9F As Integer() = {CInt(c.lblR9F1.Tag), CInt(c.lblR9F2.Tag)}
        Dim intResult As Integer = Controller.PrintCSIR(strFN, c.txtCustomerName.Text, c.lblCSIRFileName.Text, R9F, True, c.PartSelect_CSIR)
        ' Only a non-negative result prints the text report. Its name comes from strFN with every
        ' ".txt" turned into "_Text.txt", so CSIR_CompareA.txt becomes CSIR_CompareA_Text.txt.
        If intResult >= 0 Then Call New clsPrint().PrintFile(strFN.Replace(".txt", "_Text.txt"), "", c.lblCSIRFileName.Text, R9F, c.PartSelect_CSIR, True)
        Return intResult
    End Function

    ''' <summary>
    ''' Reads a register's loaded value from the update list that owns it. Addresses from 0x3600 up
    ''' go to the ADC list and lower ones to the charger list, so 0x3752 is an ADC register and
    ''' 0x1050 a charger one.
    ''' </summary>
    Private Shared Function Reg(ByVal lngAddress As Long) As Integer
        If lngAddress >= &H3600 Then Return clsRegisterUpdatesADC.GetRegUpdates().Registers.Find(Function(r) r.FullAddress = lngAddress).RegisterValue
        Return clsRegisterUpdatesCharger.GetRegUpdates().Registers.Find(Function(r) r.FullAddress = lngAddress).RegisterValue
    End Function

    <Fact>
    Public Sub CreateVerifyCsirLoadsSettingsFilesAndCreatesTheCsir()
        OnUi(Sub()
                 ' Writing the listed file first makes sure the folder exists, and that
                 ' CSIR_Listed.txt will be listed once the folder is back.
                 Dim strDir As String = Path.GetDirectoryName(CsirFile("CSIR_Listed.txt", CSIR_TEXT))
                 ' Without the CSIR_Files folder the lists still offer Browse.
                 Directory.Move(strDir, strDir & "_Away")
                 Try
                     Assert.Contains("Browse...", OpenCsirForm("").cboCSIRs.Items.Cast(Of String))
                 Finally
                     ' Restored in Finally so that a failed assert still leaves the folder in
                     ' place for the rest of this test and for the others.
                     Directory.Move(strDir & "_Away", strDir)
                 End Try
                 Dim c As frmCreateVerifyCSIR = OpenCsirForm("")
                 Assert.Contains("CSIR_Listed.txt", c.cboCSIRs.Items.Cast(Of String))
                 Assert.Contains("Read Part", c.cboCompare1.Items.Cast(Of String))
                 LoadSettings(c, CHARGER_XML)
                 ' Both values match the two settings files, showing that each file reached its
                 ' own module.
                 Assert.Equal({&H5A, &H21}, {Reg(&H1050), Reg(&H3752)})
                 Assert.Contains("Charger checksum: " & CType(Controller.GetFormInstance("frmCharger", False), frmCharger).GUICheckSum, c.lblChecksum.Text)

                 ' The number 1234 becomes the bytes 0x12 and 0x34 checked below.
                 c.txtCSIRNum.Value = 1234
                 c.txtCustomerName.Text = "Customer"
                 ' Saved into a folder whose name holds a dot.
                 Dim strFN As String = Path.Combine(Path.GetTempPath(), "j.doe" & Guid.NewGuid.ToString("N"), "CSIR_1234.txt")
                 Directory.CreateDirectory(Path.GetDirectoryName(strFN))
                 ' The file dialog is answered with strFN and any message box with OK; the create
                 ' must show no message.
                 Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() AnswerFileDialog(strFN, Sub() c.cmdCreateCSIR.PerformClick())))
                 Dim strLines() As String = File.ReadAllLines(strFN)
                 Assert.Equal({"Part: SMB1380", "Customer: Customer", "CSIR: 1234"}, strLines.Take(3))
                 ' Skip(5) passes the three header lines and two more lines not checked here. The
                 ' CSIR section holds 34 and 12, taken from the number 1234.
                 Assert.Equal({"[CSIR]", "009F1, 34", "009F2, 12", "[Charger]", "01050, 5A"}, strLines.Skip(5).Take(5))
                 Assert.Contains("03752, 21", strLines)
                 Dim strText As String = File.ReadAllText(strFN.Replace(".txt", "_Text.txt"))
                 Assert.Contains("MISC_CSIR_7_0 = 0x34    MISC_CSIR_15_8 = 0x12", strText)
                 ' The report row gives the register, its value 5A, the same value in decimal as
                 ' 090 (0x5A = 90), and in binary as 01011010.
                 Assert.Contains("01050          5A             090            01011010", strText)
                 ' Create also writes a customer copy beside the file.
                 Assert.True(File.Exists(strFN.Replace(".txt", "_Customer_Text.txt")))
             End Sub)
    End Sub

    <Fact>
    Public Sub CompareOfTwoCsirsMarksExactlyTheDifferingLines()
        OnUi(Sub()
                 Dim c As frmCreateVerifyCSIR = OpenCsirForm("")
                 c.txtCSIRNum.Value = 1234
                 LoadSettings(c, CHARGER_XML)
                 ' Empty files are made in CSIR_Files only so their names are listed in the
                 ' compare boxes further down; CreateCsir then overwrites them.
                 Dim strA As String = CsirFile("CSIR_CompareA.txt", "")
                 Assert.Equal(0, CreateCsir(c, strA))
                 ' The second CSIR differs from the first only in register 01050 (3C instead of
                 ' 5A) and in whatever follows from that, such as the checksum.
                 LoadSettings(c, CHARGER_XML.Replace("5A", "3C"))
                 Dim strB As String = CsirFile("CSIR_CompareB.txt", "")
                 Assert.Equal(0, CreateCsir(c, strB))
                 ' Loaded back, the first CSIR gives its settings again.
                 Assert.Equal(0, New clsSecondaryController().LoadCSIR(strA))
                 Assert.Equal(&H5A, Reg(&H1050))

                 Dim d As New frmDiff(strA, strB, "A", "B")
                 Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() d.Show()))
                 ' Each diff-only row becomes "A side|B side".
                 Dim lstDiff = d.lvwDiffOnly.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToList()
                 ' Exactly two rows differ: a checksum line and the 01050 line.
                 Assert.Equal(2, lstDiff.Count)
                 Assert.StartsWith("Charger checksum: ", lstDiff(0))
                 Assert.Equal("01050, 5A|01050, 3C", lstDiff(1))
                 d.Close()

                 ' Compare on the Create/Verify form: each CSIR is loaded and printed, then the two reports compared.
                 c = OpenCsirForm("")
                 c.TabControl1.SelectedTab = c.TabPage2
                 c.cboCompare1.SelectedItem = "CSIR_CompareA.txt"
                 c.cboCompare2.SelectedItem = "CSIR_CompareB.txt"
                 Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() c.cmdVerifyCSIR.PerformClick()))
                 ' Single holds because the earlier frmDiff was closed above.
                 d = Application.OpenForms.OfType(Of frmDiff).Single()
                 Dim lstAll = d.lvwAll.Items.Cast(Of ListViewItem).ToList()
                 ' In the full list, a row is red exactly when its two sides differ, no more and
                 ' no fewer.
                 Assert.All(lstAll, Sub(i) Assert.Equal(i.Text <> i.SubItems(1).Text, i.ForeColor = Color.Red))
                 Dim lstRed = lstAll.Where(Function(i) i.ForeColor = Color.Red).Select(Function(i) i.Text).ToList()
                 ' The diff-only view holds the red rows of the full list, in the same order.
                 Assert.Equal(lstRed, d.lvwDiffOnly.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                 Assert.Contains(lstRed, Function(s) s.StartsWith("01050          5A"))
                 ' Every red row is the 1050 register or a checksum line, so nothing else was
                 ' marked.
                 Assert.All(lstRed, Sub(s) Assert.True(s.Contains("1050") Or s.StartsWith("Checksum:"), s))
                 d.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub LoadExistingCsirThenReadOtpFromPartNamesTheCsir()
        OnUi(Sub()
                 CsirFile("CSIR_LoadExisting.txt", CSIR_TEXT)
                 ' The part holds values different from the file: CSIR bytes 78 and 56 at
                 ' 09F1/09F2, and 3C at 1050. This lets the reads below tell file values from part
                 ' values.
                 Dim c As frmCreateVerifyCSIR = OpenCsirForm("i2c 10 09F1 78 56" & vbLf & "i2c 10 1050 3C" & vbLf)
                 c.TabControl1.SelectedTab = c.TabPage2
                 ' What Load Existing CSIR does with the listed file it is given.
                 Call New clsSecondaryController().LoadCSIR(CsirFile("CSIR_LoadExisting.txt", CSIR_TEXT))
                 ' After the load, every value comes from CSIR_TEXT, and the name comes from its
                 ' "CSIR: CSIR_1234" line.
                 Assert.Equal({&H5A, &H21, &H34, &H12}, {Reg(&H1050), Reg(&H3752), CInt(c.lblR9F1.Tag), CInt(c.lblR9F2.Tag)})
                 Assert.Equal("CSIR_1234", c.lblCSIRFileName.Text)

                 AnswerDialogs(DialogResult.OK, Sub() c.cmdReadOTP.PerformClick())
                 Assert.Equal("CSIR_5678", c.lblCSIRFileName.Text)
                 ' After Read OTP, every value comes from the part. 0x3752 reads 0 because the
                 ' register file never set it, and the bytes 78 and 56 give the name CSIR_5678.
                 Assert.Equal({&H3C, &H0, &H78, &H56}, {Reg(&H1050), Reg(&H3752), CInt(c.lblR9F1.Tag), CInt(c.lblR9F2.Tag)})
             End Sub)
    End Sub

    <Fact>
    Public Sub WriteCsirToPartLeavesTheStandInHoldingIt()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 UseRegisters(SMB1380_PART)
                 f.cmdResetDongle.PerformClick()
                 ' cmdWriteCSIR > clsSecondaryController.WriteCSIR > LoadCSIRFile mode 1, with the file chosen.
                 Assert.Equal(0, New clsCSIR().LoadCSIRFile(1, CsirFile("CSIR_Write.txt", CSIR_TEXT)))
                 ' The part now holds the CSIR bytes 34 and 12, plus both module registers from
                 ' CSIR_TEXT.
                 Assert.Equal(New Byte() {&H34, &H12}, Controller.ReadCSIRFromPart())
                 Assert.Equal(CByte(&H5A), oI2C.ReadI2C(&H1050L, 1)(0))
                 Assert.Equal(CByte(&H21), oI2C.ReadI2C(&H3752L, 1)(0))
                 Assert.Contains("1234", f.lblCSIR.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LoadDataFileLoadsEditsWritesAndReadsBack()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 UseRegisters(SMB1380_PART)
                 f.cmdResetDongle.PerformClick()
                 EngineeringMode(True)
                 f.cmdLoadConfigFile.PerformClick()
                 ' Last takes the newest of the open load windows, which is the one just opened.
                 Dim o As frmLoadDataFile = Application.OpenForms.OfType(Of frmLoadDataFile).Last()
                 Dim lo As New clsLoadDataFile
                 Dim strFN As String = Path.GetTempFileName()
                 ' Rows lists each filled row, leaving out the new-row placeholder. Each row is
                 ' its cells from the third on, joined with commas: address, value and read-back.
                 ' So "1052,11," has an empty read-back.
                 Dim Rows = Function(g As DataGridView) g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Skip(2).Select(Function(x) x.Value))).ToList()

                 ' XML form: each register element gives a hex address and a value, with the 0x
                 ' prefixes dropped.
                 File.WriteAllText(strFN, "<pmicDump><target><pmic><register address=""0x1052"" value=""0x11""/></pmic></target></pmicDump>")
                 lo.GetData_LoadGrid(strFN, o.grdLoadFile, clsLoadDataFile.FileType.XML)
                 Assert.Equal({"1052,11,"}, Rows(o.grdLoadFile))
                 ' TXT form: a start address followed by 16 bytes gives 16 rows at consecutive
                 ' addresses. The last row, at 0x1060 + 15 = 0x106F, holds 10.
                 File.WriteAllText(strFN, "1060 01 02 03 04 05 06 07 08 09 0A 0B 0C 0D 0E 0F 10")
                 lo.GetData_LoadGrid(strFN, o.grdLoadFile, clsLoadDataFile.FileType.TXT)
                 Assert.Equal(16, Rows(o.grdLoadFile).Count)
                 Assert.Equal("106F,10,", Rows(o.grdLoadFile)(15))

                 ' The header line yields no row.
                 File.WriteAllText(strFN, "Address,Data" & vbLf & "1050,5A" & vbLf & "1051,3C" & vbLf)
                 lo.GetData_LoadGrid(strFN, o.grdLoadFile, clsLoadDataFile.FileType.CSV)
                 Assert.Equal({"1050,5A,", "1051,3C,"}, Rows(o.grdLoadFile))
                 o.grdLoadFile.CurrentCell = o.grdLoadFile.Rows(1).Cells(2)
                 ' Insert puts an empty row at the current row, above 1051; Delete at the same
                 ' place takes it out again.
                 o.cmdInsertRow.PerformClick()
                 Assert.Equal({"1050,5A,", ",,", "1051,3C,"}, Rows(o.grdLoadFile))
                 o.grdLoadFile.CurrentCell = o.grdLoadFile.Rows(1).Cells(2)
                 o.cmdDeleteRow.PerformClick()
                 Assert.Equal({"1050,5A,", "1051,3C,"}, Rows(o.grdLoadFile))
                 Assert.Equal({"Write operation complete"}, AnswerDialogs(DialogResult.OK, Sub() o.cmdWriteCSV.PerformClick()))
                 ' Both grid rows reached the part, and they read back as two consecutive bytes
                 ' from 0x1050.
                 Assert.Equal(New Byte() {&H5A, &H3C}, oI2C.ReadI2C(&H1050L, 2))
                 Assert.Equal({"Read done"}, AnswerDialogs(DialogResult.OK, Sub() o.cmdReadFromPart.PerformClick()))
                 ' Read From Part fills the third column with what the part holds.
                 Assert.Equal({"1050,5A,5A", "1051,3C,3C"}, Rows(o.grdLoadFile))

                 ' A script line short of its fields takes the parser's error path and leaves the grid as it was.
                 File.WriteAllText(strFN, "Reg_Write, 0x50, 0x11")
                 Dim lstMsgs = AnswerDialogs(DialogResult.OK, Sub() lo.GetData_LoadGrid(strFN, o.grdLoadFile, clsLoadDataFile.FileType.CSV))
                 Assert.Equal("Error in file", lstMsgs.Last())
                 ' The grid still has the two rows from before.
                 Assert.Equal(2, Rows(o.grdLoadFile).Count)
                 ' A script whose first line is a delay loads too.
                 File.WriteAllText(strFN, "Delay_S, 0, 10, X" & vbLf & "Reg_Write, 0x50, 0x11, SMB2CHG_CHGR")
                 Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() lo.GetData_LoadGrid(strFN, o.grdLoadFile, clsLoadDataFile.FileType.CSV)))
                 ' The delay keeps its third field, 10. The write's 0x50 under SMB2CHG_CHGR
                 ' becomes address 1050.
                 Assert.Equal({"DELAY_S,10,", "1050,11,"}, Rows(o.grdLoadFile))

                 ' CSV2 (PDM): a two-byte write, split into single-byte rows, and an eight-byte write kept whole, written and read back.
                 o.optFormatPDM.Checked = True
                 File.WriteAllText(strFN, "; comment" & vbLf & "Reg_Write_ExtL2, 0x1052, 0x7788" & vbLf & "Reg_Write, 0x50, 0x11, SMB2CHG_CHGR" & vbLf & "Reg_Write_ExtL8, 0x1060, 0x0102030405060708" & vbLf)
                 lo.GetData_LoadGrid(strFN, o.grdLoadDataPDM, clsLoadDataFile.FileType.PDM, 2)
                 ' The comment line and the plain Reg_Write line give no rows. ExtL2 0x7788 at
                 ' 1052 becomes 88 at 1052 and 77 at 1053, low byte first. The ExtL8 row keeps a
                 ' five-digit address.
                 Assert.Equal({"Reg_Write_ExtL1,1052,88,", "Reg_Write_ExtL1,1053,77,", "Reg_Write_ExtL8,01060,0102030405060708,"}, Rows(o.grdLoadDataPDM))
                 AnswerDialogs(DialogResult.OK, Sub() o.cmdWriteCSV.PerformClick())
                 Assert.Equal({"Read done"}, AnswerDialogs(DialogResult.OK, Sub() o.cmdReadFromPart.PerformClick()))
                 ' Each row's read-back matches what was written, including all eight bytes of the
                 ' long write.
                 Assert.Equal({"Reg_Write_ExtL1,1052,88,88", "Reg_Write_ExtL1,1053,77,77", "Reg_Write_ExtL8,01060,0102030405060708,0102030405060708"}, Rows(o.grdLoadDataPDM))
                 o.Close()
             End Sub)
    End Sub

End Class
