''' <summary>
''' General-purpose register window: frmGP opened from frmMain's cmdGP in engineering
''' mode, driven through its own buttons and grids against the dongle stand-in.
''' </summary>
Public Class GeneralPurposeTests

    ''' <summary>
    ''' Opens frmGP as the engineering-mode button does, gives the stand-in strRegisters (loaded at
    ''' the next Init), runs body, then closes frmGP and puts the main window's bus back.
    ''' </summary>
    Private Shared Sub WithGP(ByVal strRegisters As String, ByVal body As Action(Of frmGP))
        OnUi(Sub()
                 Dim m As frmMain = MainForm()
                 ' The register file and the I2C slave address are saved first, because the body
                 ' changes both and the Finally must put them back.
                 Dim strOld As String = Environment.GetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE")
                 Dim intSlave As Integer = oI2C.SlaveAddress
                 Try
                     EngineeringMode(True)
                     m.cmdGP.PerformClick()
                     ' UseRegisters runs after frmGP opens, so the file takes effect at the body's
                     ' first Init rather than when the window opens.
                     UseRegisters(strRegisters)
                     body(SMB1380GUI.My.MyProject.Forms.frmGP)
                 Finally
                     ' Yes answers any prompt raised by closing frmGP. The dongle reset runs last
                     ' so it reconnects with the restored register file.
                     AnswerDialogs(DialogResult.Yes, Sub() SMB1380GUI.My.MyProject.Forms.frmGP.Close())
                     Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", strOld)
                     oI2C.SlaveAddress = intSlave
                     m.cmdResetDongle.PerformClick()
                 End Try
             End Sub)
    End Sub

    ''' <summary>
    ''' A click on a button, also on the panels and tabs the window hides.
    ''' </summary>
    Private Shared Sub Click(ByVal c As Control)
        ' Calls the protected OnClick through reflection. This raises Click even where
        ' PerformClick would not, such as on a control that is not shown or on a tab page removed
        ' from view.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Selects a bus and presses Init.
    ''' </summary>
    Private Shared Sub Init(ByVal f As frmGP, ByVal opt As RadioButton)
        opt.Checked = True
        ' The bus option is checked before Init, so Init connects over that bus.
        Click(f.cmdInit)
    End Sub

    Private Shared Function Column(ByVal grd As DataGridView, ByVal intCol As Integer, ByVal intRows As Integer) As String
        ' Joins the first intRows values of column intCol with "|". An empty cell gives an empty
        ' string, so "|5A||C3" means cells one and three are blank.
        Return String.Join("|", Enumerable.Range(0, intRows).Select(Function(i) CStr(grd.Rows(i).Cells(intCol).Value)))
    End Function

    <Fact>
    Public Sub OpensForTheDongleAndInitReconnectsEachBus()
        WithGP("", Sub(f)
                       Assert.StartsWith("SPMI/I2C General Purpose GUI v", f.Text)
                       Assert.True(f.GroupBox2.Enabled)             ' the dongle controller's bus choice

                       ' Slave 2, register 0x0110 holds 5A, and the Init below loads it.
                       UseRegisters("spmi 2 0110 5A")
                       Init(f, f.optSPMI)
                       ' SPMI shows 8 data rows; I2C, further down, shows 16.
                       Assert.Equal(8, f.grdData.RowCount)
                       ' Upper byte 1 and lower byte 0x10 address register 0x0110.
                       f.txtSlaveId.Value = 2 : f.txtUpperAddress.Value = 1 : f.txtLowerAddress.Value = &H10
                       Click(f.cmdRead)
                       Assert.Equal("5A", CStr(f.grdData.Rows(0).Cells(1).Value))

                       ' Each Init reconnects, so the stand-in takes up the register file given just before.
                       For Each bus In {Tuple.Create(f.optI2CSW, "05"), Tuple.Create(f.optI2CHW, "06")}
                           UseRegisters("i2c 10 0102 " & bus.Item2)
                           Init(f, bus.Item1)
                           Assert.Equal(16, f.grdData.RowCount)
                           ' On I2C the slave id box allows values up to 255.
                           Assert.Equal(255D, f.txtSlaveId.Maximum)
                           ' The read goes through the 16-bit controls. On the HW pass it still
                           ' returns 06, so checking an option alone does not reconnect; the bus
                           ' loaded at Init stays.
                           f.optI2CSW.Checked = True
                           ' Slave 0x10, register 0x0102.
                           f.txtSlaveId16.Value = &H10 : f.txtUpperAddress16.Value = 1 : f.txtLowerAddress16.Value = 2
                           Click(f.cmdRead16)
                           Assert.Equal(bus.Item2, CStr(f.grdData.Rows(0).Cells(1).Value))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub ReadsAndWritesRegistersOverEachBus()
        WithGP("i2c 10 1234 11 22", Sub(f)
                                        ' SPMI: two bytes typed in the bit grid, written, read back.
                                        Init(f, f.optSPMI)
                                        f.txtSlaveId.Value = 2 : f.txtUpperAddress.Value = 1 : f.txtLowerAddress.Value = &H10 : f.txtByteCount.Value = 2
                                        f.grdData.Rows(0).Cells(1).Value = "A5"
                                        ' Cells 2 to 9 show the byte's bits, most significant
                                        ' first: A5 is 10100101.
                                        Assert.Equal("1 0 1 0 0 1 0 1", String.Join(" ", Enumerable.Range(2, 8).Select(Function(c) CStr(f.grdData.Rows(0).Cells(c).Value))))
                                        ' Cell 8 is bit 1, so ticking it gives 0xA5 Or 0x02 = A7.
                                        f.grdData.Rows(0).Cells(8).Value = True     ' bit 1
                                        Assert.Equal("A7", CStr(f.grdData.Rows(0).Cells(1).Value))
                                        f.grdData.Rows(1).Cells(1).Value = "3C"
                                        Click(f.cmdWrite)
                                        ' The cells are cleared so the read must fill them from
                                        ' the part.
                                        f.grdData.Rows(0).Cells(1).Value = "00" : f.grdData.Rows(1).Cells(1).Value = "00"
                                        Click(f.cmdRead)
                                        Assert.Equal("0110|0111", Column(f.grdData, 0, 2))
                                        Assert.Equal("A7|3C", Column(f.grdData, 1, 2))

                                        ' I2C SW, 16-bit register addresses: read, write, read grid, write selected.
                                        Init(f, f.optI2CSW)
                                        f.txtSlaveId16.Value = &H10 : f.txtUpperAddress16.Value = &H12 : f.txtLowerAddress16.Value = &H34 : f.txtByteCount16.Value = 2
                                        Click(f.cmdRead16)
                                        ' The addresses run on from 0x1234, and 11 and 22 come
                                        ' from the register file.
                                        Assert.Equal("1234|1235", Column(f.grdData, 0, 2))
                                        Assert.Equal("11|22", Column(f.grdData, 1, 2))
                                        f.grdData.Rows(0).Cells(1).Value = "5A" : f.grdData.Rows(1).Cells(1).Value = "C3"
                                        Click(f.cmdWrite16)
                                        f.txtBytes.Value = 3
                                        Click(f.cmdReadGrid)
                                        Assert.Equal("1234|1235|1236", Column(f.grdReadMultiple, 0, 3))
                                        ' 0x1236 was never written, so it reads 00.
                                        Assert.Equal("5A|C3|00", Column(f.grdReadMultiple, 1, 3))
                                        ' The tick in cell 3 marks the row for Write Selected,
                                        ' which then writes only 77, to 0x1236.
                                        f.grdReadMultiple.Rows(2).Cells(1).Value = "77" : f.grdReadMultiple.Rows(2).Cells(3).Value = True
                                        Click(f.cmdGridWriteSelected)
                                        f.txtByteCount16.Value = 3
                                        Click(f.cmdRead16)
                                        Assert.Equal("5A|C3|77", Column(f.grdData, 1, 3))

                                        ' I2C HW: a grid row's Write button, read back over the bus.
                                        Init(f, f.optI2CHW)
                                        ' Register 0x0020 on slave 0x10, with one grid row.
                                        f.txtSlaveId.Value = &H10 : f.txtUpperAddress16.Value = 0 : f.txtLowerAddress16.Value = &H20 : f.txtBytes.Value = 1
                                        Click(f.cmdUpdateGridRows)
                                        f.grdReadMultiple.Rows(0).Cells(1).Value = "99"
                                        f.grdReadMultiple.CurrentCell = f.grdReadMultiple.Rows(0).Cells(2)
                                        ' Raising OnCellContentClick on column 2 of row 0 acts as
                                        ' that row's Write button, which writes 99.
                                        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.grdReadMultiple, {New DataGridViewCellEventArgs(2, 0)})
                                        ' The value is read back over the SW bus path, showing
                                        ' that 99 reached the part.
                                        f.optI2CSW.Checked = True
                                        f.txtUpperAddress16.Value = 0 : f.txtLowerAddress16.Value = &H20 : f.txtByteCount16.Value = 1
                                        Click(f.cmdRead16)
                                        Assert.Equal("99", CStr(f.grdData.Rows(0).Cells(1).Value))
                                    End Sub)
    End Sub

    <Fact>
    Public Sub TypingInTheDataGridTakesHexDigitsPadded()
        WithGP("", Sub(f)
                       Init(f, f.optSPMI)
                       f.grdData.CurrentCell = f.grdData.Rows(0).Cells(1)
                       f.grdData.BeginEdit(True)
                       ' The editing control is the TextBox the grid shows while the cell is being
                       ' edited.
                       Dim tb As TextBox = CType(f.grdData.EditingControl, TextBox)
                       tb.Text = ""
                       ' Each key goes through the editing box's own KeyPress, as a key press does.
                       Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                       For Each ch As Char In "g5"
                           Dim e As New KeyPressEventArgs(ch)
                           GetType(Control).GetMethod("OnKeyPress", flags).Invoke(tb, {e})
                           ' A key the handler leaves unhandled is typed in, as the box itself
                           ' would do. 'g' is not a hex digit and is rejected; '5' is kept.
                           If Not e.Handled Then tb.AppendText(e.KeyChar)
                       Next
                       Assert.Equal("5", tb.Text)
                       f.grdData.EndEdit()
                       ' Losing focus pads the single digit to two, so 5 becomes 05.
                       GetType(Control).GetMethod("OnLostFocus", flags).Invoke(tb, {EventArgs.Empty})
                       Assert.Equal("05", CStr(f.grdData.Rows(0).Cells(1).Value))
                   End Sub)
    End Sub

    <Fact>
    Public Sub BusParkSecAccessAckAndFindNextSlave()
        ' Three I2C slaves, 0x10, 0x40 and 0x6A, with no registers set.
        WithGP("i2c 10" & vbLf & "i2c 40" & vbLf & "i2c 6A" & vbLf, Sub(f)
                                                      Init(f, f.optSPMI)
                                                      ' Bus park shows no message.
                                                      Assert.Empty(AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdSendSPMIBusPark)))
                                                      f.txtSlaveId.Value = 2 : f.txtUpperAddress.Value = &H12 : f.txtLowerAddress.Value = &HD0 : f.txtByteCount.Value = 1
                                                      Click(f.cmdEnableSecAccess)
                                                      Click(f.cmdRead)
                                                      ' The register file sets nothing on SPMI, so the A5
                                                      ' read at 0x12D0 is what Enable Sec Access wrote.
                                                      Assert.Equal("A5", CStr(f.grdData.Rows(0).Cells(1).Value))

                                                      Init(f, f.optI2CSW)
                                                      f.txtSlaveId16.Value = &H10
                                                      ' Slave 0x10 acks; 0x20 is not on the bus.
                                                      Assert.Equal({"Ack"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdCheckForAck)))
                                                      f.txtSlaveId16.Value = &H20
                                                      Assert.Equal({"No Ack"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdCheckForAck)))
                                                      f.txtSlaveId16.Value = &H10
                                                      ' The search starts above the box value, so from
                                                      ' 0x10 it finds 0x40, and the next press goes on
                                                      ' from the last find to 0x6A.
                                                      Assert.Equal({"Found 40"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdFindNextSlaveAddress)))
                                                      Assert.Equal({"Found 6A"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdFindNextSlaveAddress)))

                                                      Init(f, f.optI2CHW)
                                                      f.txtSlaveId16.Value = &H10
                                                      Assert.Equal({"Ack"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdCheckForAck)))
                                                      f.txtSlaveId16.Value = &H20
                                                      Assert.Equal({"No Ack"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdCheckForAck)))
                                                      ' Here the box still holds 0x20, and the first find
                                                      ' is again 0x40.
                                                      Assert.Equal({"Found 40"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdFindNextSlaveAddress)))
                                                      Assert.Equal({"Found 6A"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdFindNextSlaveAddress)))
                                                  End Sub)
    End Sub

    <Fact>
    Public Sub CsvScriptLoadsSavesAndWritesToThePart()
        Dim strScript As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
        Dim strSaved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
        ' The script has a header, a comment line, a blank line and a MESSAGEBOX line between two
        ' writes. The data field of 2011A has a leading space.
        File.WriteAllText(strScript, "Address,Data" & vbLf & "// slave 2" & vbLf & "2011A, 5A" & vbLf & vbLf & "MESSAGEBOX Registers written" & vbLf & "2011B,C3" & vbLf)
        WithGP("", Sub(f)
                       Init(f, f.optSPMI)
                       AnswerFileDialog(strScript, Sub() Click(f.cmdLoadFile))
                       ' The header and the blank line are dropped. The comment and MESSAGEBOX
                       ' lines keep their text in the address column, with no data.
                       Assert.Equal("// slave 2|2011A|MESSAGEBOX Registers written|2011B", Column(f.grdLoadFile, 0, 4))
                       Assert.Equal("|5A||C3", Column(f.grdLoadFile, 1, 4))

                       ' Writing shows the MESSAGEBOX text upper-cased with a leading space: "
                       ' REGISTERS WRITTEN".
                       Assert.Equal({" REGISTERS WRITTEN"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdWriteCSV)))
                       ' 2011A is slave 2, register 0x011A, so upper byte 1 and lower byte 0x1A
                       ' read both written bytes.
                       f.txtSlaveId.Value = 2 : f.txtUpperAddress.Value = 1 : f.txtLowerAddress.Value = &H1A : f.txtByteCount.Value = 2
                       Click(f.cmdRead)
                       Assert.Equal("5A|C3", Column(f.grdData, 1, 2))

                       AnswerFileDialog(strSaved, Sub() Click(f.cmdSaveFile))
                       ' Saving writes the header back, puts a trailing comma on rows with no
                       ' data, and drops the space before 5A.
                       Assert.Equal({"Address,Data", "// slave 2,", "2011A,5A", "MESSAGEBOX Registers written,", "2011B,C3"}, File.ReadAllLines(strSaved).Take(5))
                   End Sub)
    End Sub

    <Fact>
    Public Sub PbsLoadsChecksumsBurnsReadsAndSaves()
        Dim strPbs As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
        Dim strSaved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
        ' The second value field ends in spaces.
        File.WriteAllText(strPbs, "Reg_Write_ExtL4,0x7000,0x12345678" & vbLf & "Reg_Write_ExtL4,0x7004,0xCAFE0102  " & vbLf)
        ' MEM_INTF_RD_DATA0..3 of the PBS peripheral (0x70) on SPMI slave 2.
        WithGP("spmi 2 704C 04 03 02 01", Sub(f)
                                              ' LoadUI takes the PBS tab off the window; its bound grid shows rows only on a shown page.
                                              f.TabControl1.TabPages.Add(f.TabPage4)
                                              f.TabControl1.SelectedTab = f.TabPage4
                                              Init(f, f.optSPMI)
                                              f.txtSlaveId.Value = 2
                                              f.optSize0.Checked = True : f.optAccessMode0.Checked = True : f.optReadMode0.Checked = True : f.optVPPSEL0.Checked = True
                                              AnswerFileDialog(strPbs, Sub() Click(f.cmdLoadPBS))
                                              Assert.Equal(2, f.grdPBS.RowCount)
                                              ' Each word is split into bytes, most significant
                                              ' first, and the trailing spaces do not spoil the
                                              ' last one.
                                              Assert.Equal("CA FE 01 02", String.Join(" ", Enumerable.Range(0, 4).Select(Function(c) CStr(f.grdPBS.Rows(1).Cells(c).Value))))
                                              f.grdPBS.CurrentCell = f.grdPBS.Rows(1).Cells(0)
                                              Assert.Equal("Checksum: 022F", f.lblPBSChecksum.Text)
                                              ' Row 1 is word 001 at word address 004, since each
                                              ' word is four bytes.
                                              Assert.Equal("Word #: 001, Word Address: 004", f.lblPBSOffset.Text)

                                              ' Burn: the operator prompts, then each word goes through MEM_INTF_WR_DATA0..3.
                                              Assert.Equal({"2", "Ensure the part is powered up and SPMI communication is working", "Apply 1.8V on TEST_EN Pin", "Gradually ramp up 7.5V VPP_OTP", "Ramp VPP_OTP down to 0V", "PBS write complete" & vbCrLf & "Remove voltage from TEST_EN"}, AnswerDialogs(DialogResult.OK, Sub() Click(f.cmdWritePBS)))
                                              f.txtUpperAddress.Value = &H70 : f.txtLowerAddress.Value = &H48 : f.txtByteCount.Value = 4
                                              Click(f.cmdRead)
                                              ' WR_DATA0..3 at 0x48 hold the last word burned, low
                                              ' byte first, so 0xCAFE0102 reads 02 01 FE CA.
                                              Assert.Equal("02|01|FE|CA", Column(f.grdData, 1, 4))

                                              Click(f.cmdReadPBS)
                                              ' Read PBS fills 128 words.
                                              Assert.Equal(128, f.grdPBS.RowCount)
                                              ' Each word read is built from RD_DATA0..3, with
                                              ' byte 0 at 0x4C. The bytes 04 03 02 01 therefore
                                              ' show as 01 02 03 04 under Byte3..Byte0. Row 127 is
                                              ' the last word.
                                              Assert.Equal("01 02 03 04", String.Join(" ", Enumerable.Range(0, 4).Select(Function(c) CStr(f.grdPBS.Rows(127).Cells(c).Value))))

                                              Assert.Equal({"PBS Saved To File"}, AnswerDialogs(DialogResult.OK, Sub() AnswerFileDialog(strSaved, Sub() Click(f.cmdSavePBS))))
                                              Dim lines = File.ReadAllLines(strSaved)
                                              Assert.Equal("Byte3,Byte2,Byte1,Byte0", lines(0))
                                              ' lines(0) is the header, so lines(128) is word 127.
                                              Assert.Equal("01,02,03,04", lines(128))
                                          End Sub)
    End Sub

    <Fact>
    Public Sub TestRunsTheReadLoopUntilStop()
        WithGP("i2c 10 0020 0A 0B", Sub(f)
                                        Init(f, f.optI2CHW)
                                        f.txtSlaveId.Value = &H10 : f.txtUpperAddress.Value = &H20 : f.txtBytes.Value = 2
                                        ' Two grid rows, starting at register 0x20 on slave 0x10.
                                        Click(f.cmdUpdateGridRows)
                                        ' Stop is pressed while the loop runs (its passes let the window handle clicks).
                                        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
                                        AddHandler t.Tick, Sub()
                                                               If f.cmdTest.Text = "Stop" Then t.Stop() : Click(f.cmdTest)
                                                           End Sub
                                        t.Start()
                                        ' The click returns only after the loop ends.
                                        Click(f.cmdTest)
                                        t.Dispose()
                                        Assert.Equal("Test", f.cmdTest.Text)
                                        ' During the loop the window title holds the pass count,
                                        ' which is at least one by now.
                                        Assert.True(CInt(f.Text) >= 1)              ' the pass count
                                        ' The loop read the two registers set in the register
                                        ' file.
                                        Assert.Equal("0A|0B", Column(f.grdReadMultiple, 1, 2))
                                    End Sub)
    End Sub

End Class
