Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Shared set-up for the GUI tests: one UI thread that owns every form, the main window started
''' as the application framework starts it (the default instance, shown once), the dongle
''' stand-in's register file, and answers for the program's modal message boxes.
''' </summary>
Public Module TestSupport

    Private _uiThread As Thread
    Private _uiControl As Control

    ''' <summary>
    ''' Runs body on the UI thread and rethrows what it throws, assertion failures included.
    ''' </summary>
    Public Sub OnUi(ByVal body As Action)
        If _uiThread Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            _uiThread = New Thread(Sub()
                                       _uiControl = New Control()
                                       _uiControl.CreateControl()
                                       ready.Set()
                                       Application.Run()
                                   End Sub)
            _uiThread.IsBackground = True
            _uiThread.SetApartmentState(ApartmentState.STA)
            _uiThread.Start()
            ready.WaitOne()
        End If
        Dim err As Exception = Nothing
        _uiControl.Invoke(New MethodInvoker(Sub()
                                                Try
                                                    body()
                                                    ' Lets pending repaints finish before the next test.
                                                    Application.DoEvents()
                                                Catch ex As Exception
                                                    err = ex
                                                End Try
                                            End Sub))
        If err IsNot Nothing Then ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>
    ''' Writes a new register file for the dongle stand-in and points it there; the stand-in loads
    ''' it at the next connect (the main window's Reset Dongle).
    ''' </summary>
    Public Sub UseRegisters(ByVal text As String)
        Dim strFile As String = Path.GetTempFileName()
        File.WriteAllText(strFile, text)
        Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", strFile)
    End Sub

    ''' <summary>
    ''' The SMB1380 at 8-bit slave address 0x10, as in stubs/dongle/smb1380.regs.
    ''' </summary>
    Public Const SMB1380_PART As String = "i2c 10 0102 00 02 51 17" & vbLf & "i2c 10 09F1 01 00" & vbLf

    ''' <summary>
    ''' The main window, opened once as the program opens it (frmMain_Load) against the stand-in.
    ''' </summary>
    Public Function MainForm() As frmMain
        Dim f As frmMain = SMB1380GUI.My.MyProject.Forms.frmMain
        If Not f._blnMainLoaded Then
            If Environment.GetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE") Is Nothing Then UseRegisters(SMB1380_PART)
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function

    ''' <summary>
    ''' Engineering mode on, as Controller.SambaMode leaves it when LoginForm1 accepts the password
    ''' (the flag, the engineering buttons, the module forms closed), or off again.
    ''' </summary>
    Public Sub EngineeringMode(ByVal blnOn As Boolean)
        Dim f As frmMain = MainForm()
        gblnSambaMode = blnOn
        For Each c As Control In New Control() {f.cmdVerifyCSIR, f.cmdWriteCSIR, f.cmdLoadConfigFile, f.cmdGP, f.cmdRevID}
            c.Visible = blnOn
        Next
        AnswerDialogs(DialogResult.Yes, Sub() Controller.CloseModuleForms())
    End Sub

    ''' <summary>
    ''' The charger window as frmMain's cmdCharger opens it, built in or out of engineering mode as
    ''' the login leaves it (the login closes the module forms); given regs, the stand-in holds them
    ''' after Reset Dongle first.
    ''' </summary>
    Public Function OpenCharger(Optional ByVal regs As String = Nothing, Optional ByVal blnEng As Boolean = False) As frmCharger
        Dim m As frmMain = MainForm()
        If regs IsNot Nothing Then
            UseRegisters(regs)
            AnswerDialogs(DialogResult.OK, Sub() m.cmdResetDongle.PerformClick())
        End If
        EngineeringMode(blnEng)
        m.cmdCharger.PerformClick()
        Return Controller.GetFormInstance("frmCharger", False)
    End Function

    ''' <summary>The charger's register at lngAddress, as the program holds it.</summary>
    Public Function Reg(ByVal lngAddress As Long) As BadgerRegister
        Return clsRegisterUpdatesCharger.GetRegUpdates.GetBadgerRegisterFromAddress(lngAddress)
    End Function

    ''' <summary>
    ''' Runs action and answers every modal message box it opens with result. Returns the texts
    ''' of those boxes, in order.
    ''' </summary>
    Public Function AnswerDialogs(ByVal result As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        WhileTicking(Sub()
                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                             If f.Modal AndAlso f.GetType.Name = "MessageBoxForm" AndAlso answered.Add(f) Then
                                 texts.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                                 f.DialogResult = result
                             End If
                         Next
                     End Sub, action)
        Return texts
    End Function

    ''' <summary>
    ''' Runs action and answers, as a user would, the file dialog it opens (types strFile, presses
    ''' Open/Save) and its input boxes (types strInput, presses OK).
    ''' </summary>
    Public Sub AnswerFileDialog(ByVal strFile As String, ByVal action As Action, Optional ByVal strInput As String = "")
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        WhileTicking(Sub()
                         For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                             If f.GetType.Name = "DialogForm" Then
                                 ' What Open/Save does once it accepts the typed name.
                                 Dim d As FileDialog = f.GetType.GetField("owner", flags).GetValue(f)
                                 d.FileName = strFile
                                 GetType(FileDialog).GetMethod("CleanupOnClose", flags).Invoke(d, Nothing)
                                 f.DialogResult = DialogResult.OK
                             ElseIf f.GetType Is GetType(Form) Then
                                 f.Controls.OfType(Of TextBox).Single().Text = strInput
                                 f.DialogResult = DialogResult.OK
                             End If
                         Next
                     End Sub, action)
    End Sub

    ''' <summary>
    ''' Runs action (which may open modal windows) while tick runs every 20 ms on the UI thread.
    ''' </summary>
    Public Sub WhileTicking(ByVal tick As Action, ByVal action As Action)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler t.Tick, Sub() tick()
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

End Module
