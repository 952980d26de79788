Imports System.Diagnostics

''' <summary>
''' Main-window jobs through frmMain's own handlers and the clsController calls they make.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' MainForm must already show a connected dongle, the part as found, a CSIR label holding 0001
    ''' and a window title that starts with the part name.
    ''' </summary>
    <Fact>
    Public Sub StartShowsDongleAndPartFromTheStandIn()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Assert.Equal("Dongle Status: Connected", f.lblDongleStatus.Text)
                 Assert.Equal("SMB1380 Found", f.lblPartStatus.Text)
                 Assert.Contains("0001", f.lblCSIR.Text)
                 Assert.StartsWith("SMB1380 - ", f.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub WithoutTheDeviceTheStatusSaysNoDongle()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Try
                     ' Clearing SPMIDONGLE_REGISTER_FILE before Reset Dongle makes the reset find
                     ' neither the dongle nor the part, as the two label checks show.
                     Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", Nothing)
                     f.cmdResetDongle.PerformClick()
                     Assert.Equal("Dongle Status: Disconnected", f.lblDongleStatus.Text)
                     Assert.Equal("SMB1380 Not Found", f.lblPartStatus.Text)
                 Finally
                     ' ConnectPart runs in Finally so that the shared main window does not stay
                     ' disconnected for the tests after this one, even when an assertion fails.
                     ConnectPart(f)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndOnlyYesLetsTheWindowClose()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' Answering No to the single "Exit program?" prompt must leave frmMain
                 ' undisposed; AnswerDialogs returns the texts of the dialogs it answered, here
                 ' exactly one.
                 Assert.Equal({"Exit program?"}, AnswerDialogs(DialogResult.No, Sub() f.ExitToolStripMenuItem.PerformClick()))
                 Assert.False(f.IsDisposed)
                 ' Yes, called as frmMain's FormClosing calls it (the test's main window stays open).
                 AnswerDialogs(DialogResult.Yes, Sub() Controller.CloseModuleForms())
                 ' A second open form lets the check below show that UnloadUI disposes forms other
                 ' than the main window when the answer is Yes.
                 Dim other As New Form
                 other.Show()
                 ' A fresh UserClosing argument starts with Cancel False; it must still be False
                 ' afterwards, so the close is allowed to go ahead.
                 Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
                 AnswerDialogs(DialogResult.Yes, Sub() Controller.UnloadUI(e))
                 Assert.False(e.Cancel)
                 Assert.True(other.IsDisposed)
                 ' The program ends here; the tests that follow get the charger's chart window anew.
                 If clsChargerGlobals.frmChart IsNot Nothing AndAlso clsChargerGlobals.frmChart.IsDisposed Then clsChargerGlobals.frmChart = Nothing
             End Sub)
    End Sub

    <Fact>
    Public Sub ResetDongleReconnectsAndRefreshesTheStatus()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Try
                     ' Each line names i2c, the slave address 10, a register address and the bytes
                     ' stored from that register on; the reset must turn these two entries into
                     ' revision 2.00 and CSIR_0002.
                     UseRegisters("i2c 10 0102 00 02 51 17" & vbLf & "i2c 10 09F1 02 00" & vbLf)
                     f.cmdResetDongle.PerformClick()
                     Assert.Equal("Dongle Status: Connected", f.lblDongleStatus.Text)
                     Assert.Equal("Part Rev: 2.00", f.lblPartRevision.Text)
                     Assert.Equal("CSIR_0002", f.lblCSIR.Text)
                 Finally
                     ConnectPart(f)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub UserSettingsAreSavedAndReadBack()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Dim strApp As String = Controller.GetApplicationProductName()
                 ' The UserSettings section is copied first so Finally can put back whatever was
                 ' there; GetAllSettings gives Nothing when the section is empty, hence the check
                 ' before restoring.
                 Dim saved As String(,) = GetAllSettings(strApp, "UserSettings")
                 Dim blnHW As Boolean, decSpeed As Decimal, blnLevel As Boolean, strApps As String = ""
                 Dim msgs As New List(Of String)
                 Try
                     ' The first pass picks hardware I2C at 100, the _3P3 level and the temp
                     ' folder, then saves; the registry checks after it confirm each value, the
                     ' level stored as the enum's integer text.
                     WithDialog(Of frmUserSettings)(Sub(d)
                                                        d.optI2CHW.Checked = True
                                                        d.txtI2CSpeed.Value = 100
                                                        d.opt3p3.Checked = True
                                                        d.txtAppsFilesLocation.Text = Path.GetTempPath()
                                                        d.cmdSave.PerformClick()
                                                    End Sub, Sub() f.cmdUserSettings.PerformClick())
                     Assert.Equal("True", GetSetting(strApp, "UserSettings", "I2CHW"))
                     Assert.Equal("100", GetSetting(strApp, "UserSettings", "I2CSpeedHW"))
                     Assert.Equal(CStr(CInt(I2CLevel._3P3)), GetSetting(strApp, "UserSettings", "I2CLevel"))
                     ' The second pass records what the reopened dialog loaded, tries both verify
                     ' buttons (an existing folder answers ok, a missing one folder does not
                     ' exist) and leaves by Cancel so the missing path is never stored.
                     WithDialog(Of frmUserSettings)(Sub(d)
                                                        blnHW = d.optI2CHW.Checked : decSpeed = d.txtI2CSpeed.Value : blnLevel = d.opt3p3.Checked : strApps = d.txtAppsFilesLocation.Text
                                                        d.txtTrimTemplateLocation.Text = Path.GetTempPath()
                                                        msgs.AddRange(AnswerDialogs(DialogResult.OK, Sub() d.cmdVerifyPathTrimTempl.PerformClick()))
                                                        d.txtAppsFilesLocation.Text = Path.Combine(Path.GetTempPath(), "no such folder")
                                                        msgs.AddRange(AnswerDialogs(DialogResult.OK, Sub() d.cmdVerifyPathFGAppsFiles.PerformClick()))
                                                        d.cmdCancel.PerformClick()
                                                    End Sub, Sub() f.cmdUserSettings.PerformClick())
                     Assert.True(blnHW)
                     Assert.Equal(100D, decSpeed)
                     Assert.True(blnLevel)
                     Assert.Equal(Path.GetTempPath(), strApps)
                     Assert.Equal({"ok", "folder does not exist"}, msgs)
                 Finally
                     ' Deleting the whole section before rewriting the saved pairs drops any key
                     ' this test added that had no earlier value; each saved row holds a key in
                     ' column 0 and its value in column 1.
                     DeleteSetting(strApp, "UserSettings")
                     If saved IsNot Nothing Then
                         For i As Integer = 0 To saved.GetUpperBound(0)
                             SaveSetting(strApp, "UserSettings", saved(i, 0), saved(i, 1))
                         Next
                     End If
                     ' ChangeI2CMaster is called after the registry is restored, so it works from
                     ' the restored values rather than the test's.
                     Controller.ChangeI2CMaster()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub SlaveAddressChooseFindAndFindNext()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Try
                     ' Three slave addresses answer here: 10, 40 and 6A.
                     UseRegisters("i2c 10" & vbLf & "i2c 40" & vbLf & "i2c 6A" & vbLf)
                     f.cmdResetDongle.PerformClick()
                     ' Index 3 of the combo gives write address 06h and read address 07h, and oI2C
                     ' takes the write value 6.
                     f.cboSlaveAddress.SelectedIndex = 3
                     Assert.Equal("Slave address for writes = 06h", f.lblSlaveAddressWrite.Text)
                     Assert.Equal("Slave address for reads = 07h", f.lblSlaveAddressRead.Text)
                     Assert.Equal(6, oI2C.SlaveAddress)
                     ' Find picks the first answering address, 10, and sets it on oI2C as well.
                     f.cmdFindSlaveAddress.PerformClick()
                     Assert.Equal("10", f.cboSlaveAddress.Text)
                     Assert.Equal(&H10, oI2C.SlaveAddress)
                     ' Find Next walks on from the address chosen in the combo.
                     f.cmdFindNextSlaveAddress.PerformClick()
                     Assert.Equal("40", f.cboSlaveAddress.Text)
                     f.cmdFindNextSlaveAddress.PerformClick()
                     Assert.Equal("6A", f.cboSlaveAddress.Text)
                     Assert.Equal(&H6A, oI2C.SlaveAddress)
                     ' With 50 chosen by hand, Find Next goes on from 50 rather than from the last
                     ' find, and the next answering address after it is 6A.
                     f.cboSlaveAddress.SelectedItem = "50"
                     f.cmdFindNextSlaveAddress.PerformClick()
                     Assert.Equal("6A", f.cboSlaveAddress.Text)
                 Finally
                     ' Puts the part back at 0x10 through ConnectPart for the tests after this
                     ' one.
                     ConnectPart(f)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub TestI2CWritesAAAndReadsItBack()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' ConnectPart comes first because other tests may leave the shared window pointed
                 ' at another register set or slave address.
                 ConnectPart(f)
                 ' The handler shows four message boxes, the last being the byte read back, AA;
                 ' the direct read of register 2E0h afterwards confirms the write reached the
                 ' part.
                 Assert.Equal({"2", "0", "0", "AA"}, AnswerDialogs(DialogResult.OK, Sub() f.cmdTestI2C.PerformClick()))
                 Assert.Equal(CByte(&HAA), oI2C.ReadI2C(&H2E0, 1)(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub EngineeringModeStaysOffOnAWrongPasswordAndCtrlShiftOShowsTheHiddenButtons()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' The mode flag and the three controls are forced off first, so the checks below
                 ' show what the login and the key press did, not state left by earlier tests.
                 gblnSambaMode = False
                 f.cmdGP.Visible = False : f.cmdWriteCSIR.Enabled = False : f.cmdLoadConfigFile.Visible = False
                 ' A wrong password submitted through LoginForm1's OK must leave engineering mode
                 ' off and cmdGP hidden.
                 WithDialog(Of LoginForm1)(Sub(d)
                                               d.PasswordTextBox.Text = "wrong"
                                               d.OK.PerformClick()
                                           End Sub, Sub() f.ToolStripMenuItem1.PerformClick())
                 Assert.False(gblnSambaMode)
                 Assert.False(f.cmdGP.Visible)
                 ' Ctrl+Shift+O alone, without a login, must enable cmdWriteCSIR and show
                 ' cmdLoadConfigFile.
                 PressKeys(f, Keys.Control Or Keys.Shift Or Keys.O)
                 Assert.True(f.cmdWriteCSIR.Enabled)
                 Assert.True(f.cmdLoadConfigFile.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub CtrlShiftVSelectsTheSiliconRevision()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' Revision 2.0 going in makes the dialog open with optRev2 checked; choosing
                 ' optRev1 sets the global to 1.1, and Finally sets 2.0 back for later tests.
                 gstrPartRevision = "2.0"
                 Dim blnShown2 As Boolean
                 Try
                     WithDialog(Of frmSelectSiRev)(Sub(d)
                                                       blnShown2 = d.optRev2.Checked
                                                       d.optRev1.Checked = True
                                                       d.cmdSelect.PerformClick()
                                                   End Sub, Sub() PressKeys(f, Keys.Control Or Keys.Shift Or Keys.V))
                     Assert.True(blnShown2)
                     Assert.Equal("1.1", gstrPartRevision)
                 Finally
                     gstrPartRevision = "2.0"
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub HelpLinksHandTheirAddressToProcessStart()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' Shown in engineering mode (Controller.SambaMode).
                 f.mnuOTPBurnInstructions.Visible = True : f.cmdJira.Visible = True
                 ' Each AssertOpens call passes only if the click hands exactly that address to
                 ' Process.Start before the wait runs out.
                 AssertOpens("https://docs.vendor.example/guis/SMB1380_CSIR_Write_Using_GUI.pdf?Web=1", Sub() f.mnuOTPBurnInstructions.PerformClick())
                 AssertOpens("https://tracker.vendor.example/browse/GUIBUGS", Sub() f.cmdJira.PerformClick())
                 ' OpenLink is called directly on a new clsIPCAT, with register 1000h and a
                 ' register name, and must produce the address given.
                 AssertOpens("http://ipcatalog.example/pmic/swi/28090#SMB2CHG_CHGR_CHGR_CFG", Sub() Call New clsIPCAT().OpenLink(&H1000, "CHGR_CFG"))
             End Sub)
    End Sub

    <Fact>
    Public Sub CloseAllModuleFormsClosesThemOnlyOnYes()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 ' Opens the ADC module window so that the menu item has a module form to close.
                 f.cmdADC.PerformClick()
                 Dim adc As Form = Controller.GetFormInstance("frmADC", False)
                 ' No must leave the form alive; Yes, after the one confirmation prompt, disposes
                 ' it, and GetFormInstance with False then returns Nothing rather than the
                 ' disposed instance.
                 AnswerDialogs(DialogResult.No, Sub() f.mnuCloseForms.PerformClick())
                 Assert.False(adc.IsDisposed)
                 Assert.Equal({"All the open forms will be closed.  Continue?"}, AnswerDialogs(DialogResult.Yes, Sub() f.mnuCloseForms.PerformClick()))
                 Assert.True(adc.IsDisposed)
                 Assert.Null(Controller.GetFormInstance("frmADC", False))
                 ' Clicking ADC again must give an undisposed form, so the closed instance is not
                 ' handed back.
                 f.cmdADC.PerformClick()
                 Assert.False(Controller.GetFormInstance("frmADC", False).IsDisposed)
             End Sub)
    End Sub

    ''' <summary> The SMB1380 back at slave 0x10, found as the program finds it at start. </summary>
    Private Shared Sub ConnectPart(ByVal f As frmMain)
        ' Reset Dongle reloads the SMB1380_PART lines, and Find sets the slave address back to the
        ' one the part answers at.
        UseRegisters(SMB1380_PART)
        f.cmdResetDongle.PerformClick()
        f.cmdFindSlaveAddress.PerformClick()
    End Sub

    ''' <summary> Runs action; answer handles the modal dialog of type T that it opens. </summary>
    Private Shared Sub WithDialog(Of T As Form)(ByVal answer As Action(Of T), ByVal action As Action)
        ' blnDone makes answer run only once, even if later ticks still see the dialog before it
        ' closes, and lets the assertion after WhileTicking fail with T's name when no visible T
        ' appeared.
        Dim blnDone As Boolean = False
        WhileTicking(Sub()
                         ' Only visible instances count, so a hidden form of type T still listed
                         ' in OpenForms is not answered.
                         Dim d As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                         If Not blnDone AndAlso d IsNot Nothing Then
                             blnDone = True
                             answer(d)
                         End If
                     End Sub, action)
        Assert.True(blnDone, GetType(T).Name & " was not shown")
    End Sub

    ''' <summary> A key press as the form receives it (its KeyDown event). </summary>
    Private Shared Sub PressKeys(ByVal f As Form, ByVal k As Keys)
        ' OnKeyDown is protected, so it is found through reflection on Control with the NonPublic
        ' and Instance flags and invoked on the form itself, reaching the form's KeyDown handlers
        ' whatever control has focus.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>
    ''' Mono's Process.Start runs a URL it is handed as a program found on PATH; an executable
    ''' under that name in a PATH folder records that the address arrived.
    ''' </summary>
    Private Shared Sub AssertOpens(ByVal strAddress As String, ByVal action As Action)
        ' A random folder under the temp path keeps each call's program and mark file apart from
        ' the others.
        Dim strDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The address itself becomes a relative path under that folder; its slashes turn into
        ' subfolders, which is why the directory created is the program's parent and not strDir.
        Dim strProgram As String = strDir & "/" & strAddress
        Dim strMark As String = Path.Combine(strDir, "opened")
        Directory.CreateDirectory(Path.GetDirectoryName(strProgram))
        ' The script only creates an empty file at strMark, so the mark's existence is the sole
        ' sign that the address was run.
        File.WriteAllText(strProgram, "#!/bin/sh" & vbLf & ": > '" & strMark & "'" & vbLf)
        ' chmod runs without the shell and is waited on, so the script is executable before action
        ' runs.
        Process.Start(New ProcessStartInfo("chmod", "+x """ & strProgram & """") With {.UseShellExecute = False}).WaitForExit()
        Dim strPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the new folder first in PATH makes it the first place searched; Finally restores
        ' the old PATH even when action throws.
        Environment.SetEnvironmentVariable("PATH", strDir & ":" & strPath)
        Try
            action()
        Finally
            Environment.SetEnvironmentVariable("PATH", strPath)
        End Try
        ' The started program runs separately from this test, so the mark is polled every 20 ms
        ' for up to 5 seconds before the assertion.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While Not File.Exists(strMark) AndAlso sw.ElapsedMilliseconds < 5000
            System.Threading.Thread.Sleep(20)
        End While
        Assert.True(File.Exists(strMark), strAddress & " was not opened")
    End Sub

End Class
