''' <summary>
''' REVID and ADC window jobs through frmMain's cmdRevID / cmdADC, the windows' own
''' handlers and the Controller calls they make, against the dongle stand-in.
''' </summary>
Public Class RevIdAdcTests

    ''' <summary>
    ''' The module forms closed, engineering mode on as LoginForm1 leaves it on success
    ''' (Controller.SambaMode) or off, and the stand-in loaded with the part plus regs by Reset Dongle.
    ''' </summary>
    Private Shared Function Start(ByVal regs As String, ByVal blnEng As Boolean) As frmMain
        ' SMB1380_PART comes before regs, so the test's own lines are added after the part's, and
        ' Reset Dongle reloads the whole set.
        Dim m As frmMain = MainForm()
        EngineeringMode(blnEng)
        UseRegisters(SMB1380_PART & regs)
        m.cmdResetDongle.PerformClick()
        Return m
    End Function

    Private Shared Function OpenRevId(ByVal regs As String) As frmREVID
        ' REVID is opened with engineering mode on, and the instance made by the click is fetched
        ' with GetFormInstance.
        Start(regs, True).cmdRevID.PerformClick()
        Return Controller.GetFormInstance("frmREVID", False)
    End Function

    Private Shared Function OpenAdc(ByVal regs As String) As frmADC
        ' ADC is opened with engineering mode off.
        Start(regs, False).cmdADC.PerformClick()
        Return Controller.GetFormInstance("frmADC", False)
    End Function

    Private Shared Function Cell(ByVal grd As DataGridView, ByVal strAddress As String) As DataGridViewCell
        ' Matches column 0 against the five-digit hex address text, such as 00150 for register
        ' 150h, and returns the value cell beside it; First throws when no row has that address.
        Return grd.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = strAddress).Cells(1)
    End Function

    <Fact>
    Public Sub RevIdWindowOpensBoundWithGridFormatsDefaultsAndQuit()
        OnUi(Sub()
                 ' With no extra register lines, the window shows only the part's values and the
                 ' defaults.
                 Dim f As frmREVID = OpenRevId("")
                 Assert.True(f.Visible)
                 Assert.Equal("SMB1380 - RevId Module", f.lblTitle.Text)
                 ' lblTYPE is bound to register 104h, and the grid holds one row per register in
                 ' the REVID update list.
                 Assert.Equal(&H104, f.lblTYPE.Register)
                 Assert.Equal(clsRegisterUpdatesREVID.GetRegUpdates.Registers.Count, f.grdRegisters.Rows.Count)
                 ' A value typed into the grid reaches the form's data only through
                 ' UpdateValuesFromGrid; after Defaults the cell still reads 5A.
                 Cell(f.grdRegisters, "00150").Value = "5A"
                 Controller.UpdateValuesFromGrid(f.Name)
                 f.cmdDefaults.PerformClick()
                 Assert.Equal("5A", Cell(f.grdRegisters, "00150").Value)
                 ' A format change only redraws the same byte: 5Ah is 01011010 in binary and 090,
                 ' three digits, in decimal.
                 f.optFormatBin.Checked = True
                 Assert.Equal("01011010", Cell(f.grdRegisters, "00150").Value)
                 f.optFormatDec.Checked = True
                 Assert.Equal("090", Cell(f.grdRegisters, "00150").Value)
                 ' Quit hides the window; the test checks visibility, not disposal.
                 f.tbtnQuit.PerformClick()
                 Assert.False(f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub RevIdReadShowsThePartAndWriteStoresTheGridValue()
        OnUi(Sub()
                 ' Adds bytes 12 and 34 at registers 150h and 151h.
                 Dim f As frmREVID = OpenRevId("i2c 10 0150 12 34" & vbLf)
                 ' TYPE shows 51 and 105h shows 17 from the part's own registers, while 150h shows
                 ' 12 from the test's line.
                 f.cmdReadRegisters.PerformClick()
                 Assert.Equal("TYPE = 51", f.lblTYPE.Text)
                 Assert.Equal("17", Cell(f.grdRegisters, "00105").Value)
                 Assert.Equal("12", Cell(f.grdRegisters, "00150").Value)
                 ' Two edits go to the part: A7 into 150h and 00 into 104h.
                 Cell(f.grdRegisters, "00150").Value = "A7"
                 Cell(f.grdRegisters, "00104").Value = "00"
                 Controller.UpdateValuesFromGrid(f.Name)
                 f.cmdWriteRegisters.PerformClick()
                 ' After the read, 150h holds A7, 151h keeps 34, and 104h still reads 51, so the
                 ' 00 put in its cell did not change the part.
                 f.cmdRead.PerformClick()
                 Assert.Equal("A7", Cell(f.grdRegisters, "00150").Value)
                 Assert.Equal("34", Cell(f.grdRegisters, "00151").Value)
                 Assert.Equal("51", Cell(f.grdRegisters, "00104").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub AdcWindowOpensBoundWithGridFormatsStandardSettingsAndQuit()
        OnUi(Sub()
                 ' The ADC window opens with the part's values only; cboHWSettleDelay is bound to
                 ' 3653h.
                 Dim f As frmADC = OpenAdc("")
                 Assert.True(f.Visible)
                 Assert.Equal("SMB1380 - ADC Module", f.lblTitle.Text)
                 Assert.Equal(&H3653, f.cboHWSettleDelay.Register)
                 ' Each channel's HW-conversion box sits in that channel's place.
                 Assert.Equal("TableLayoutPanel10", f.chkHWConvNeededCH7.Parent?.Name)
                 ' GetRow is zero-based, so row 6 is the seventh row, CH7's place; CH8 instead
                 ' sits in its own group box.
                 Assert.Equal(6, f.TableLayoutPanel10.GetRow(f.chkHWConvNeededCH7))
                 Assert.Equal("grpChannel8", f.chkHWConvNeededCH8.Parent?.Name)
                 ' Grid rows come from the ADC register list: 3653h is in it, and 36F1h is not.
                 Dim lstRows As List(Of String) = f.grdRegisters.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                 Assert.Contains("03653", lstRows)
                 Assert.DoesNotContain("036F1", lstRows)
                 ' Defaults put 6A at 3752h, which the first threshold of channel 1 shows as
                 ' 38.15C.
                 f.cmdDefaults.PerformClick()
                 Assert.Equal("6A", Cell(f.grdRegisters, "03752").Value)
                 Assert.Equal("38.15C", f.dudThreshold1_CH1.Text)
                 ' 6Ah is 01101010 in binary and 106 in decimal.
                 f.optFormatBin.Checked = True
                 Assert.Equal("01101010", Cell(f.grdRegisters, "03752").Value)
                 f.optFormatDec.Checked = True
                 Assert.Equal("106", Cell(f.grdRegisters, "03752").Value)
                 f.tbtnQuit.PerformClick()
                 Assert.False(f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub AdcReadFillsControlsAndWriteStoresTheFormValues()
        OnUi(Sub()
                 ' Loads 80 at 3646h, 05 at 3653h and 10 at 14E2h.
                 Dim f As frmADC = OpenAdc("i2c 10 3646 80" & vbLf & "i2c 10 3653 05" & vbLf & "i2c 10 14E2 10" & vbLf)
                 f.cmdReadRegisters.PerformClick()
                 ' 80 at 3646h checks the telemetry box, and 05 at 3653h shows as 250us.
                 Assert.True(f.chkTelemetryEnable.Checked)
                 Assert.Equal("250us", f.cboHWSettleDelay.Text)
                 Assert.Equal("05", Cell(f.grdRegisters, "03653").Value)
                 ' Choosing index 10 puts 0A, the index in hex, into the 3653h cell at once,
                 ' before any write.
                 f.cboHWSettleDelay.SelectedIndex = 10
                 Assert.Equal("0A", Cell(f.grdRegisters, "03653").Value)
                 f.cmdWriteRegisters.PerformClick()
                 ' After the write, 14E2h reads 14 where 10 was loaded.
                 Assert.Equal(&H14, oI2C.ReadI2C(&H14E2, 1)(0))
                 ' Index 0 is set but never written, so the read brings back 500us and 0A from the
                 ' part: index 10 is 500us.
                 f.cboHWSettleDelay.SelectedIndex = 0
                 f.cmdReadRegisters.PerformClick()
                 Assert.Equal("500us", f.cboHWSettleDelay.Text)
                 Assert.Equal("0A", Cell(f.grdRegisters, "03653").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub TypedTemperatureThresholdIsWrittenToThePartAndReadsBackAsTyped()
        OnUi(Sub()
                 Dim f As frmADC = OpenAdc("")
                 ' Defaults come first; then the thresholds tab is shown and the box is focused,
                 ' so the typed text is handled as a user entry.
                 f.cmdDefaults.PerformClick()
                 f.tabMain.SelectedTab = f.tabThresholds
                 f.dudThreshold1_CH1.Focus()
                 f.dudThreshold1_CH1.Text = "44.95C"
                 ' OnKeyPress is protected, so Return is sent through reflection to make the
                 ' control accept the typed 44.95C.
                 GetType(BadgerControls.BadgerDomainUpDown).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.dudThreshold1_CH1, {New KeyPressEventArgs(ChrW(Keys.Return))})
                 f.cmdWriteRegisters.PerformClick()
                 ' The threshold lands as bytes 29h and 01h at 3752h and 3753h.
                 Assert.Equal(New Byte() {&H29, &H1}, oI2C.ReadI2C(&H3752, 2))
                 ' Defaults overwrite the form before the read, so 44.95C coming back proves it
                 ' came from the part.
                 f.cmdDefaults.PerformClick()
                 f.cmdReadRegisters.PerformClick()
                 Assert.Equal("44.95C", f.dudThreshold1_CH1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AdcConversionShowsConvertedResultsAndUpdateSetsTelemetry()
        OnUi(Sub()
                 ' Loads ten result bytes starting at 3660h.
                 Dim f As frmADC = OpenAdc("i2c 10 3660 00 02 00 00 1C 01 00 00 00 02" & vbLf)
                 ' Reading the ADC must raise no message box, so AnswerDialogs returns an empty
                 ' list.
                 Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() f.cmdReadADC.PerformClick()))
                 Assert.Equal("24.96C", f.dudADCCh1.Text)
                 Assert.Equal("27.00C", f.dudADCCh3.Text)
                 Assert.Equal("2.5024V", f.dudADCCh5.Text)
                 ' The conversion leaves 80 at 3646h, the value that checks the telemetry box in
                 ' the read test.
                 Assert.Equal(&H80, oI2C.ReadI2C(&H3646, 1)(0))
                 ' cmdEnableTelemetry writes the checkbox state: unchecked gives 0 at 3646h, and
                 ' checked gives 80 again.
                 f.chkTelemetryEnable.Checked = False
                 f.cmdEnableTelemetry.PerformClick()
                 Assert.Equal(0, oI2C.ReadI2C(&H3646, 1)(0))
                 f.chkTelemetryEnable.Checked = True
                 f.cmdEnableTelemetry.PerformClick()
                 Assert.Equal(&H80, oI2C.ReadI2C(&H3646, 1)(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub ThermistorParametersChangeTheEncodingAndTheTemperaturesShown()
        OnUi(Sub()
                 ' Channels 1 and 2 get the same raw bytes and both show 49.87C.
                 Dim f As frmADC = OpenAdc("i2c 10 3660 00 01 00 01" & vbLf)
                 f.cmdReadADC.PerformClick()
                 Assert.Equal("49.87C", f.dudADCCh1.Text)
                 Assert.Equal("49.87C", f.dudADCCh2.Text)
                 ' Setting the battery beta updates the shared clsADCEncoding at once and
                 ' recomputes channel 1 to 56.95C without a new read.
                 f.txtBatteryThermBeta.Value = 3380
                 Assert.Equal(3380, clsADCEncoding.GetADCEncoding.Battery_Temp_Beta)
                 Assert.Equal("56.95C", f.dudADCCh1.Text)
                 ' The skin R1 change moves channel 2 to 69.53C.
                 f.txtSkinThermR1.Value = 47
                 Assert.Equal(47, clsADCEncoding.GetADCEncoding.Skin_Temp_R1)
                 Assert.Equal("69.53C", f.dudADCCh2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AdcRegisterFileKeepsRegistersAndThermistorParameters()
        OnUi(Sub()
                 Dim f As frmADC = OpenAdc("")
                 ' Defaults give 6A at 3752h before the two parameters are set to 47 and 3950.
                 f.cmdDefaults.PerformClick()
                 f.txtBatteryThermR1.Value = 47
                 f.txtSkinThermBeta.Value = 3950
                 Dim strFile As String = Path.Combine(Path.GetTempPath(), "RevIdAdcTests_adc.xml")
                 ' ThermParams is ordered battery R1, RT and beta, then skin R1, RT and beta; the
                 ' CSV goes beside the XML under the same name with a .csv extension.
                 With New clsHexFileADC(f.GUICheckSum)
                     .ThermParams = New Double() {f.txtBatteryThermR1.Value, f.txtBatteryThermRT.Value, f.txtBatteryThermBeta.Value,
                                     f.txtSkinThermR1.Value, f.txtSkinThermRT.Value, f.txtSkinThermBeta.Value}
                     .CreateXML(strFile)
                     .WriteConfigCSV(strFile)
                 End With
                 Assert.Contains("3752, 6A", File.ReadAllText(Path.ChangeExtension(strFile, ".csv")))
                 ' The form is then moved away from the saved values so the load below has
                 ' something to restore.
                 f.txtBatteryThermR1.Value = 100
                 f.txtSkinThermBeta.Value = 4250
                 Cell(f.grdRegisters, "03752").Value = "00"
                 Controller.UpdateValuesFromGrid(f.Name)
                 ' The load brings the saved parameters back into both the form and
                 ' clsADCEncoding, and 6A back into the grid.
                 Controller.LoadHexFileADC(strFile)
                 Assert.Equal(47D, f.txtBatteryThermR1.Value)
                 Assert.Equal(3950D, f.txtSkinThermBeta.Value)
                 Assert.Equal(47, clsADCEncoding.GetADCEncoding.Battery_Temp_R1)
                 Assert.Equal(3950, clsADCEncoding.GetADCEncoding.Skin_Temp_Beta)
                 Assert.Equal("6A", Cell(f.grdRegisters, "03752").Value)
                 ' A file of another module is refused and leaves the form as it is.
                 File.WriteAllText(strFile, File.ReadAllText(strFile).Replace(">ADC<", ">CHARGER<").Replace(">6A<", ">00<"))
                 ' The refusal comes as one OK message box, whose text is checked, and the grid
                 ' keeps 6A.
                 Dim texts As List(Of String) = AnswerDialogs(DialogResult.OK, Sub() Controller.LoadHexFileADC(strFile))
                 Assert.Equal("Hex file does not belong to SMB1380 ADC module", texts(0))
                 Assert.Equal("6A", Cell(f.grdRegisters, "03752").Value)
             End Sub)
    End Sub

End Class
