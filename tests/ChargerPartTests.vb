Imports SMB1380GUI.clsTestsModes

''' <summary>
''' Charger-window jobs that talk to the part through the dongle stand-in, each test with
''' its own register file, through frmCharger's own handlers and the bus object oI2C.
''' </summary>
Public Class ChargerPartTests

    ''' <summary>Clicks b as a user does, on its tab.</summary>
    Private Shared Sub Click(ByVal b As Button)
        ' Walks up through every parent so each tab page on the way is selected; PerformClick
        ' raises Click only for a button that can be selected, which one on a hidden tab page
        ' cannot be.
        Dim c As Control = b
        Do Until c Is Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = c
            c = c.Parent
        Loop
        b.PerformClick()
    End Sub

    ''' <summary>The SMB1380 of the example register file, as other tests expect to find it.</summary>
    Private Shared Sub PutBackThePart()
        ' Reloads the example register file and presses the main window's reset-dongle button,
        ' answering its dialogs OK, so no later test finds a missing or altered part.
        UseRegisters(SMB1380_PART)
        AnswerDialogs(DialogResult.OK, Sub() MainForm.cmdResetDongle.PerformClick())
    End Sub

    ''' <summary>The register as the part (the stand-in) holds it.</summary>
    Private Shared Function Part(ByVal lngAddress As Long) As Integer
        ' Reads through the bus object, not the window's register objects, so it shows what a
        ' write really reached.
        Return CType(oI2C.ReadI2C(lngAddress, 1), Byte())(0)
    End Function

    <Fact>
    Public Sub BusObjectWritesThenReadsAChargerRegister()
        OnUi(Sub()
                 OpenCharger(SMB1380_PART)
                 Dim br As New BadgerRegister With {.FullAddress = &H1070, .RegisterValue = &H33}
                 ' Writing a BadgerRegister hands back that same object; the address-and-values
                 ' form below writes two bytes that a two-byte read returns in order.
                 Assert.Same(br, oI2C.WriteI2C(br))
                 Assert.Equal(CByte(&H33), CType(oI2C.ReadI2C(New BadgerRegister With {.FullAddress = &H1070}), Byte())(0))
                 oI2C.WriteI2C(&H3160, New Integer() {&H12, &H34})
                 Assert.Equal(New Byte() {&H12, &H34}, CType(oI2C.ReadI2C(&H3160, 2), Byte()))
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadStatusThenReadRegistersFillRegistersControlsAndGrid()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 0102 01 01" & vbLf & "i2c 10 1070 2A" & vbLf & "i2c 10 1006 55" & vbLf)
                 ' The register file gives 1070 the value 2A; zeroing the window's copy shows Read
                 ' Status brings in 1006 but leaves 1070, which only Read Registers fetches.
                 Reg(&H1070).RegisterValue = 0
                 AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdReadStatus))
                 Assert.Equal(&H55, Reg(&H1006).RegisterValue)
                 Assert.Equal(0, Reg(&H1070).RegisterValue)
                 AnswerDialogs(DialogResult.OK, Sub() f.cmdReadRegisters.PerformClick())
                 Assert.Equal(&H2A, Reg(&H1070).RegisterValue)
                 ' The float-voltage index is the register value itself, so 2A selects index 42;
                 ' grid rows are keyed by five-digit hex addresses such as "01070".
                 Assert.Equal(&H2A, f.cboFloatVoltage.SelectedIndex)
                 Assert.Equal("2A", f.grdRegisters.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "01070").Cells(1).Value)
                 Assert.Equal("1.1", gstrPartRevision)
                 PutBackThePart()
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadWithNoPartAnsweringReturnsAndShowsNoPart()
        OnUi(Sub()
                 ' Without SMB1380_PART lines the register file holds no SMB1380 for the read to
                 ' find, so the main window says so and Read Registers stays enabled.
                 Dim f As frmCharger = OpenCharger("i2c 20 0102 00 02 51 17" & vbLf)
                 AnswerDialogs(DialogResult.OK, Sub() f.cmdReadRegisters.PerformClick())
                 Assert.Equal("SMB1380 Not Found", MainForm.lblPartStatus.Text)
                 Assert.True(f.cmdReadRegisters.Enabled)
                 PutBackThePart()
             End Sub)
    End Sub

    <Fact>
    Public Sub WriteRegistersWritesTheFormsValues()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 0E44 02" & vbLf & "i2c 10 16C8 01" & vbLf & "i2c 10 14F8 35" & vbLf)
                 f.cmdReadRegisters.PerformClick()
                 f.cboFloatVoltage.SelectedIndex = 10
                 Assert.Equal(10, Reg(&H1070).RegisterValue)
                 ' Set apart from the part's 01 and 35 so the reads show which bits were written:
                 ' 40 with the part's 01 bit kept gives 41.
                 Reg(&H16C8).RegisterValue = &H40
                 Reg(&H14F8).RegisterValue = &H82
                 ' Outside engineering mode the write raises no dialog.
                 Assert.Empty(AnswerDialogs(DialogResult.No, Sub() f.cmdWriteRegisters.PerformClick()))
                 Assert.Equal(10, Part(&H1070))
                 ' Outside engineering mode the part keeps its SMB1380/1381 bit and its trims.
                 Assert.Equal(&H41, Part(&H16C8))
                 Assert.Equal(&H35, Part(&H14F8))
             End Sub)
    End Sub

    <Fact>
    Public Sub WriteRegistersAsksBeforeSlaveAddressAndPartChanges()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 0E44 02" & vbLf & "i2c 10 16C8 01" & vbLf & "i2c 10 14F8 35" & vbLf, True)
                 f.cmdReadRegisters.PerformClick()
                 ' Only the trim's non-&H78 bits come from the window: (82 And Not 78) Or (35 And
                 ' 78) = 82 Or 30 = B2.
                 Reg(&H14F8).RegisterValue = &H82
                 Reg(&HE44).RegisterValue = 3
                 Reg(&H16C8).RegisterValue = 0
                 ' The new slave address and the new part each raise a question; answered No, E44
                 ' and 16C8 stay unwritten while the rest of the write goes on.
                 Dim texts As List(Of String) = AnswerDialogs(DialogResult.No, Sub() f.cmdWriteRegisters.PerformClick())
                 Assert.Equal(2, texts.Count)
                 Assert.Contains(texts, Function(t) t.Contains("will change from 10 to 18"))
                 Assert.Contains(texts, Function(t) t.Contains("from SMB1381 to SMB1380"))
                 Assert.Equal(2, Part(&HE44))
                 Assert.Equal(1, Part(&H16C8))
                 ' A trim's design bits (&H78 here) stay as the part holds them.
                 Assert.Equal(&HB2, Part(&H14F8))
                 ' Answered Yes, three dialogs come up and both changes reach the part.
                 Reg(&H16C8).RegisterValue = 0
                 Assert.Equal(3, AnswerDialogs(DialogResult.Yes, Sub() f.cmdWriteRegisters.PerformClick()).Count)
                 Assert.Equal(3, Part(&HE44))
                 Assert.Equal(0, Part(&H16C8))
             End Sub)
    End Sub

    <Fact>
    Public Sub SendCommandWritesItsCommandRegister()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 16C8 01" & vbLf & "i2c 10 1052 40" & vbLf)
                 f.cmdReadRegisters.PerformClick()
                 For Each b As Button In {f.cmd1040, f.cmd1041, f.cmd1043, f.cmd1140, f.cmd1240, f.cmd1340, f.cmd1341, f.cmd1343, f.cmd1440, f.cmd1641, f.cmd1642, f.cmd1643, f.cmd1644}
                     ' The name after "cmd" is the hex address of the button's register, so
                     ' cmd1641 writes &H1641, given 41 (address And &H7F) first.
                     Dim lngAddress As Long = CLng("&H" & b.Name.Substring(3))
                     Reg(lngAddress).RegisterValue = CInt(lngAddress And &H7F)
                     Click(b)
                     Assert.Equal(CInt(lngAddress And &H7F), Part(lngAddress))
                 Next
                 ' Charge enable (bit 1) follows the polarity the part holds in &H1052.
                 f.chkCHARGING_ENABLE_CMD.Checked = True
                 Reg(&H1042).RegisterValue = 3
                 Click(f.cmd1042)
                 ' The window held 3; with 1052 at 40 from the register file and the box checked,
                 ' bit 1 is cleared and 1 reaches the part.
                 Assert.Equal(1, Part(&H1042))
                 ' 16C8 holds 01 here, which the write test above shows the window reads as
                 ' SMB1381.
                 Assert.Contains("This is SMB1381", AnswerDialogs(DialogResult.OK, Sub() Click(f.cmd1646))(0))
                 Click(f.cmdINOV_On)
                 Assert.Equal(&H65, Part(&H1362))
                 Assert.Equal(&H80, Part(&H1365))
                 Assert.Equal(2, Part(&H1670))
             End Sub)
    End Sub

    <Fact>
    Public Sub InterruptButtonsWriteTheInterruptRegisters()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART)
                 Click(f.cmdSelectAllIRQs)
                 Click(f.cmdEnableIRQActiveHigh)
                 ' Active High writes the selected mask to 1012 and 1015 and zero to 1013; Active
                 ' Low moves it from 1012 to 1013.
                 Dim intMask As Integer = Part(&H1012)
                 Assert.NotEqual(0, intMask)
                 Assert.Equal(intMask, Part(&H1015))
                 Assert.Equal(0, Part(&H1013))
                 Click(f.cmdEnableIRQActiveLow)
                 Assert.Equal(intMask, Part(&H1013))
                 Assert.Equal(0, Part(&H1012))
                 ' Clear writes the mask to 1014; after Clear All, the next Active Low writes zero
                 ' to 1015.
                 Click(f.cmdClearIRQs)
                 Assert.Equal(intMask, Part(&H1014))
                 Click(f.cmdClearAllIRQs)
                 Click(f.cmdEnableIRQActiveLow)
                 Assert.Equal(0, Part(&H1015))
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadDieTemperatureComputesFromTheADC()
        OnUi(Sub()
                 ' Channels 09 and 0A, the 0.625 V and 1.25 V references, read 0.65 V and 1.275 V
                 ' (m = 1, c = 0.025); the die channel 0D reads 1.225 V, so 1.2 V calibrated.
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 11FF 21" & vbLf & "adc 10 09 7A00" & vbLf & "adc 10 0A 9300" & vbLf & "adc 10 0D 9100" & vbLf)
                 Click(f.cmdReadDieTemperature)
                 Assert.Equal("51.63C", f.lblDieTemp.Text)
                 ' Beyond the label, the reading leaves 11FF at the 21 the register file gave it
                 ' and 3146 and 3148 at 0 and 10.
                 Assert.Equal(&H21, Part(&H11FF))
                 Assert.Equal(0, Part(&H3146))
                 Assert.Equal(10, Part(&H3148))
             End Sub)
    End Sub

    <Fact>
    Public Sub TestModeRoutingWritesAndReadsTheDTESTRegisters()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(SMB1380_PART & "i2c 10 1309 80" & vbLf, True)
                 f.cboTMSignalAnalogInput.SelectedIndex = 0
                 ' Each analog-input item carries a TM_Struct as its value; its signal name is
                 ' what Read Status then reports.
                 Dim tm As TM_Struct = CType(f.cboTMSignalAnalogInput.SelectedValue, TM_Struct)
                 Assert.Equal("d_a2d_usbin_9vov", tm.SignalName)
                 Click(f.cmdTMRoute)
                 ' These addresses are decimal: 5860 is &H16E4 and 5864 is &H16E8.
                 Assert.Equal(119, Part(5860))
                 Assert.Equal(2, Part(5864))
                 ' Only one "Read Status" button sits beside the routing controls, the unplaced
                 ' cmdReadStatusTM adding none.
                 Assert.Equal({f.cmdTMReadStatus}, f.cmdTMReadStatus.Parent.Controls.OfType(Of Button).Where(Function(b) b.Text = "Read Status"))
                 Click(f.cmdTMReadStatus)
                 Assert.Equal("d_a2d_usbin_9vov= 1", f.lblTMStatus.Text)
                 ' Picking CHGLED3 makes DTEST to Pin write 4 to 9E4 and 8F to 9E5.
                 f.optCHGLED3.Checked = True
                 Click(f.cmdDTESTtoPin)
                 Assert.Equal(4, Part(&H9E4))
                 Assert.Equal(&H8F, Part(&H9E5))
             End Sub)
    End Sub

End Class
