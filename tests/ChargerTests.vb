Imports SMB1380GUI.BadgerControls

''' <summary>
''' Charger-window jobs that need no part: the window frmMain's cmdCharger opens,
''' driven through its own handlers and the Controller calls they make.
''' </summary>
Public Class ChargerTests

    ''' <summary>The register's value as the grid shows it.</summary>
    Private Shared Function Cell(ByVal f As frmCharger, ByVal lngAddress As Long) As String
        ' Parses each row's first cell as hex ("01070" gives &H1070) and returns the second cell's
        ' text; First throws if no row has the address.
        Return CStr(f.grdRegisters.Rows.Cast(Of DataGridViewRow).First(Function(r) CLng("&h" & r.Cells(0).Value) = lngAddress).Cells(1).Value)
    End Function

    ''' <summary>
    ''' Yields depth first, each child before its own descendants, and never c itself.
    ''' </summary>
    Private Shared Iterator Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each d In AllControls(child)
                Yield d
            Next
        Next
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal strOn As String, ByVal e As EventArgs)
        ' Invokes the control's non-public On method whose one parameter is exactly e's type,
        ' raising the event without a real mouse or click; protected methods of base classes are
        ' found too.
        c.GetType.GetMethod(strOn, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType}, Nothing).Invoke(c, {e})
    End Sub

    Private Shared Function TempFile(ByVal strName As String) As String
        ' A fresh random folder per call lets each test use a fixed file name, and files written
        ' beside it (a .csv, .XML or _Customer.txt) land there too.
        Dim strDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strDir)
        Return Path.Combine(strDir, strName)
    End Function

    <Fact>
    Public Sub OpenBuildsTheWindowAndQuitHidesIt()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 Assert.True(f.Visible)
                 ' The load fills the grid and the register list with one entry per register, the
                 ' search list, and the chart's first series.
                 Assert.True(f.grdRegisters.Rows.Count > 100)
                 Assert.Equal(f.grdRegisters.Rows.Count, f.cboRegisters.Items.Count)
                 Assert.True(f.SearchDescriptions1.cboSearch.Items.Count > 100)
                 Assert.True(f.Chart1.Series(0).Points.Count > 0)
                 ' Quit only hides the window: the main window's Charger button shows the same
                 ' instance again.
                 f.tbtnQuit.PerformClick()
                 Assert.False(f.Visible)
                 MainForm().cmdCharger.PerformClick()
                 Assert.Same(f, Controller.GetFormInstance("frmCharger", False))
                 Assert.True(f.Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' Every control the designer parts create sits in a container (outside engineering mode the
    ''' load takes the two Eng pages off), and every Badger control the part family shows is bound
    ''' to a register of clsChargerRegisters: a click on one that is not throws in UpdateRegister.
    ''' </summary>
    <Fact>
    Public Sub EveryControlIsPlacedAndBoundToAChargerRegister()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 Dim orphans As New List(Of String), unbound As New List(Of String)
                 ' Goes by the form's private instance fields, not its Controls tree, so a control
                 ' the designer creates but never places is still found.
                 For Each fi In GetType(frmCharger).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                     Dim c As Control = TryCast(fi.GetValue(f), Control)
                     ' cmdReadStatusTM repeats the Test Modes' Read Status button (cmdTMReadStatus) and is not placed.
                     If c IsNot Nothing AndAlso c.Parent Is Nothing AndAlso c IsNot f.tabEngConfig AndAlso c IsNot f.tabTrim AndAlso c IsNot f.cmdReadStatusTM Then orphans.Add(c.Name)
                     ' Controls the part family does not name stay hidden and need no register.
                     Dim p As clsBadgerIF.IBadgerControlProperties = TryCast(fi.GetValue(f), clsBadgerIF.IBadgerControlProperties)
                     ' Only controls whose PartFamilyList is exactly "SMB1380" are checked; one
                     ' whose register Reg does not know is listed by field name.
                     If p Is Nothing OrElse p.HiddenInGUI OrElse p.PartFamilyList <> "SMB1380" Then Continue For
                     If Reg(CType(p, clsBadgerIF.IBadgerRegisterBit).Register) Is Nothing Then unbound.Add(fi.Name)
                 Next
                 Assert.Empty(orphans)
                 Assert.Empty(unbound)
                 ' AllControls looks through nested panels, so these pages need a register control
                 ' at any depth, while the three panels below must sit right on them.
                 For Each tp As TabPage In {f.TabPage7, f.TabPage12, f.TabPage16}
                     Assert.NotEmpty(AllControls(tp).OfType(Of clsBadgerIF.IBadgerRegisterBit))
                 Next
                 Assert.Same(f.TabPage7, f.pnlChargeCurrentSoftStart.Parent)
                 Assert.Same(f.TabPage12, f.pnlHiccup.Parent)
                 Assert.Same(f.TabPage16, f.pnlFPFET.Parent)
             End Sub)
    End Sub

    <Fact>
    Public Sub EditingAControlOrTheGridKeepsRegisterGridAndChecksumInStep()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 f.optFormatHex.Checked = True
                 Dim chk As BadgerCheckBox = f.chkCurrentTerminationEnabled
                 ' Bit 6 (&H40) of 1050 backs this checkbox; from 00 a toggle gives 40, shown as
                 ' "40" in hex, "064" in decimal and "01000000" in binary.
                 Dim intBefore As Integer = Reg(&H1050).RegisterValue
                 Dim strSum As String = f.GUICheckSum
                 chk.Checked = Not chk.Checked
                 Assert.Equal(intBefore Xor &H40, Reg(&H1050).RegisterValue)
                 Assert.Equal(Hex(intBefore Xor &H40).PadLeft(2, "0"c), Cell(f, &H1050))
                 ' The toggle changes the checksum, and the label shows it after "Checksum: ".
                 Assert.NotEqual(strSum, f.GUICheckSum)
                 Assert.Equal("Checksum: " & f.GUICheckSum, f.lblChecksum.Text)

                 f.optFormatDec.Checked = True
                 Assert.Equal(CStr(intBefore Xor &H40).PadLeft(3, "0"c), Cell(f, &H1050))
                 f.optFormatBin.Checked = True
                 Assert.Equal(Convert.ToString(intBefore Xor &H40, 2).PadLeft(8, "0"c), Cell(f, &H1050))
                 f.optFormatHex.Checked = True

                 ' A value typed into the grid reaches the register and the control when the
                 ' user moves on to another value.
                 Dim row As DataGridViewRow = f.grdRegisters.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "01050")
                 ' The next row's text is kept to show that committing one cell leaves its
                 ' neighbour alone.
                 Dim strNext As String = CStr(f.grdRegisters.Rows(row.Index + 1).Cells(1).Value)
                 f.grdRegisters.CurrentCell = row.Cells(1)
                 f.grdRegisters.BeginEdit(True)
                 ' Types the value from before the toggle, so register, checkbox and grid go back
                 ' to where the test started.
                 f.grdRegisters.EditingControl.Text = Hex(intBefore)
                 ' Moving the current cell ends the edit; that commit, not the typing, is what
                 ' reaches the register and the checkbox.
                 f.grdRegisters.CurrentCell = f.grdRegisters.Rows(row.Index + 1).Cells(1)
                 Assert.Equal(intBefore, Reg(&H1050).RegisterValue)
                 Assert.Equal((intBefore And &H40) <> 0, chk.Checked)
                 Assert.Equal(strNext, CStr(f.grdRegisters.Rows(row.Index + 1).Cells(1).Value))

                 ' A move at (1, 1) over the checkbox names its register and bit, 1050 bit 6, the
                 ' &H40 it toggles.
                 Raise(chk, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
                 Assert.Equal("Configuration Register 1050[6]", f.lblHover.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LoadStandardSettingsPutsTheDefaultsInControlsAndGrid()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 ' The float-voltage index is the register value itself, so the defaults' BE
                 ' selects index 190.
                 f.cboFloatVoltage.SelectedIndex = 5
                 Assert.Equal(5, Reg(&H1070).RegisterValue)
                 f.cmdDefaults.PerformClick()
                 Assert.Equal(&HBE, Reg(&H1070).RegisterValue)
                 Assert.Equal(&HBE, f.cboFloatVoltage.SelectedIndex)
                 Assert.Equal("BE", Cell(f, &H1070))
             End Sub)
    End Sub

    <Fact>
    Public Sub SavedSettingsFileOpensToTheSameValues()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 f.cboFloatVoltage.SelectedIndex = 7
                 Dim strFile As String = TempFile("settings.xml")
                 ' Saving to settings.xml also writes settings.csv beside it with lines such as
                 ' "1070, 07"; Contains needs the whole line to match.
                 AnswerFileDialog(strFile, Sub() f.tbtnSaveFile.PerformClick())
                 Assert.Contains("1070, 07", File.ReadAllLines(Path.ChangeExtension(strFile, ".csv")))
                 ' Defaults first, so only the load can bring 7 back to the register, the list and
                 ' the grid.
                 f.cmdDefaults.PerformClick()
                 Controller.LoadHexFileCharger(strFile)
                 Assert.Equal(7, Reg(&H1070).RegisterValue)
                 Assert.Equal(7, f.cboFloatVoltage.SelectedIndex)
                 Assert.Equal("07", Cell(f, &H1070))
             End Sub)
    End Sub

    ''' <summary>
    ''' Dump writes the values held (answer No to reading again) as CSV and pmicDump XML; Load Dump
    ''' File reads that back, and an XML file that is no dump, or a dump of another part, gets
    ''' the eXmlDumpFailure message.
    ''' </summary>
    <Fact>
    Public Sub DumpAndLoadDumpRoundTripTheValuesHeld()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 f.cboFloatVoltage.SelectedIndex = 9
                 Dim strFile As String = TempFile("dump.csv")
                 Dim texts As List(Of String) = Nothing
                 ' Nested answers: the file dialog gets the CSV path and each message box gets No,
                 ' and the texts of those boxes are kept, the last being the confirmation.
                 AnswerFileDialog(strFile, Sub() texts = AnswerDialogs(DialogResult.No, Sub() f.tbtnDump.PerformClick()))
                 Assert.Equal("Dump done", texts.Last())
                 Assert.Contains("1070, 09", File.ReadAllLines(strFile))
                 ' The XML lands beside the CSV under the same name with an upper-case .XML, and
                 ' writes the value unpadded (0x9) where the CSV writes 09.
                 Dim strXml As String = Path.Combine(Path.GetDirectoryName(strFile), "dump.XML")
                 Assert.Contains("<register address='0x1070' value='0x9' />", File.ReadAllText(strXml))

                 f.cmdDefaults.PerformClick()
                 ' Load Dump File sits on tbtnCompareFiles; loading the XML brings back 9 after
                 ' the defaults had replaced it.
                 AnswerFileDialog(strXml, Sub() texts = AnswerDialogs(DialogResult.OK, Sub() f.tbtnCompareFiles.PerformClick()))
                 Assert.Equal({"Dump file loaded"}, texts)
                 Assert.Equal(9, Reg(&H1070).RegisterValue)
                 Assert.Equal(9, f.cboFloatVoltage.SelectedIndex)

                 Dim strOther As String = TempFile("other.xml")
                 File.WriteAllText(strOther, "<TalvavanPMIC><Header/></TalvavanPMIC>")
                 AnswerFileDialog(strOther, Sub() texts = AnswerDialogs(DialogResult.OK, Sub() f.tbtnCompareFiles.PerformClick()))
                 Assert.Equal({"Invalid file"}, texts)
                 File.WriteAllText(strOther, File.ReadAllText(strXml).Replace("SMB1380", "SMB1381"))
                 AnswerFileDialog(strOther, Sub() texts = AnswerDialogs(DialogResult.OK, Sub() f.tbtnCompareFiles.PerformClick()))
                 Assert.Equal({"Invalid part data in file"}, texts)
             End Sub)
    End Sub

    <Fact>
    Public Sub ChartDrawsTheSettingsAndSavesItsPicture()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 f.cboFloatVoltage.SelectedIndex = 100
                 ' Val takes the leading number of the list's text, which must equal the highest
                 ' point of the chart's first series.
                 Dim dblFloat As Double = Val(f.cboFloatVoltage.Text)
                 Assert.Equal(dblFloat, f.Chart1.Series(0).Points.Max(Function(p) p.YValues(0)))
                 ' Double-clicking the chart opens the shared frmChart held in clsChargerGlobals,
                 ' whose float label shows the same voltage.
                 Raise(f.Chart1, "OnDoubleClick", EventArgs.Empty)
                 Dim c As frmChart = clsChargerGlobals.frmChart
                 Assert.True(c.Visible)
                 Assert.Equal(dblFloat & "V", c.lblFloat.Text)
                 Dim strFile As String = TempFile("chart.png")
                 AnswerFileDialog(strFile, Sub() c.cmdSavePic.PerformClick())
                 ' The saved file starts with the four-byte PNG signature.
                 Assert.Equal({&H89, &H50, &H4E, &H47}, File.ReadAllBytes(strFile).Take(4).Select(Function(b) CInt(b)))
                 c.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub SearchListsMatchingDescriptionsAndSelectsTheControlAndTab()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger()
                 Dim s As SearchDescriptions = f.SearchDescriptions1
                 ' The search box shows below the tab control, where a click reaches it.
                 Dim pt As Point = f.PointToClient(s.cboSearch.PointToScreen(New Point(s.cboSearch.Width \ 2, s.cboSearch.Height \ 2)))
                 Assert.True(pt.Y > f.tabMain.Bottom AndAlso f.ClientRectangle.Contains(pt))
                 Assert.Same(s, f.GetChildAtPoint(pt))
                 Dim tp As Control = f.chkCurrentTerminationEnabled
                 ' Climbs to the tabMain page holding the checkbox, however deep its panels are,
                 ' so the test knows which tab search must select.
                 Do Until TypeOf tp Is TabPage AndAlso tp.Parent Is f.tabMain
                     tp = tp.Parent
                 Loop
                 ' Another tab is shown first, so selecting the right one is left to the search.
                 f.tabMain.SelectedTab = f.tabCommands
                 ' The misspelled text still lists exactly one entry, the checkbox's own text.
                 s.cboSearch.Text = "temination ends"
                 Assert.Equal({f.chkCurrentTerminationEnabled.Text}, s.lstSearch.Items.Cast(Of Object).Select(Function(i) i.ToString))
                 ' Enter in the list puts the item into the search box.
                 s.lstSearch.SelectedIndex = 0
                 s.cboSearch.Text = s.lstSearch.Text
                 Assert.Same(tp, f.tabMain.SelectedTab)
                 ' Besides switching tab, search marks the control it found with a Moccasin
                 ' background.
                 Assert.Equal(Color.Moccasin, f.chkCurrentTerminationEnabled.BackColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub PrintFileWritesTheFullAndCustomerReports()
        OnUi(Sub()
                 Dim f As frmCharger = OpenCharger(blnEng:=True)
                 Dim strFile As String = TempFile("report.txt")
                 ' "ACME" goes to AnswerFileDialog with the path and shows up as the report's
                 ' customer name; PrintFile writes report.txt and report_Customer.txt.
                 AnswerFileDialog(strFile, Sub() Controller.PrintFile(False, False, False, {1, 0}), "ACME")
                 Dim strFull As String = File.ReadAllText(strFile)
                 Dim strCustomer As String = File.ReadAllText(strFile.Replace(".txt", "_Customer.txt"))
                 Assert.Contains("Customer: ACME", strFull)
                 Assert.Contains("MISC_CSIR_7_0 = 0x01", strFull)
                 Assert.Contains(f.chkCurrentTerminationEnabled.Text, strCustomer)
                 ' Trim Mask appears only in the full report, while the customer copy carries the
                 ' control texts and the window's checksum.
                 Assert.Contains("Trim Mask", strFull)
                 Assert.DoesNotContain("Trim Mask", strCustomer)
                 Assert.Contains(f.GUICheckSum, strCustomer)
             End Sub)
    End Sub

End Class
