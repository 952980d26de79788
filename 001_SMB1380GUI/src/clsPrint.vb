' Builds a fixed-width text report of the register configuration from the open forms. PrintFile
' writes the header and hands each module to PrintFileHelper, which prints the rows that
' PrintTextFile gathers and then a register summary. PrintTextFile walks the trim registers, finds
' the form control behind each register field and lets GetPrintInfo turn the matching controls
' into PrintLine rows. GetRegisterDescriptions reuses GetPrintInfo to join one register's rows
' into a single string. Rows are PrintLine structures held in an ArrayList, so each Add stores its
' own copy and one variable can be refilled for the next row.
Option Explicit On


Public Class clsPrint
    ''' <summary>
    ''' One row of the details table, holding the text of its three columns.
    ''' </summary>
    Private Structure PrintLine
        Friend Description As String
        Friend Value As String
        Friend RegisterBit As String
    End Structure
    ''' <summary>
    ''' Writes the settings report: a header with part, customer, CSIR and the CSIR registers
    ''' (intCSIRNum(0) is 0x9F1, intCSIRNum(1) is 0x9F2), then the charger report and, when the ADC
    ''' form is open, the fuel gauge report. blnPrintEngg gives the engineering copy.
    ''' </summary>
    Public Sub PrintFile(ByVal strFileName As String, ByVal strCustomer As String, ByVal strCSIR As String, _
                         ByVal intCSIRNum() As Integer, ByVal strPartName As String, ByVal blnPrintEngg As Boolean)
        ' CreateText creates or overwrites the file, and the Using block flushes and closes it
        ' even if a module report throws.
        Using oWrite As System.IO.StreamWriter = System.IO.File.CreateText(strFileName)
            oWrite.WriteLine("Part: " & strPartName)
            oWrite.WriteLine("Customer: " & strCustomer)
            oWrite.WriteLine("CSIR: " & strCSIR)
            ' Each CSIR byte is printed as at least two hex digits, so 5 becomes 0x05. Only
            ' elements 0 and 1 are read, so the array needs at least two elements.
            oWrite.WriteLine("MISC_CSIR_7_0 = 0x" & Hex(intCSIRNum(0)).PadLeft(2, "0") & "    MISC_CSIR_15_8 = 0x" & Hex(intCSIRNum(1)).PadLeft(2, "0"))
            oWrite.WriteLine()
            ' The charger report is always written, and PrintTextFile reads the charger form's tab
            ' control and checksum, so that form must have an instance.
            PrintFileHelper(oWrite, PrintTextFile("frmCharger", blnPrintEngg), clsRegisterUpdatesCharger.GetRegUpdates().Registers, "Charger Module", blnPrintEngg)
            ' GetFormInstance is called with False here, and the fuel gauge section is written
            ' only when it returns an ADC form.
            If Not IsNothing(clsProjectGlobals.Controller.GetFormInstance("frmADC", False)) Then
                PrintFileHelper(oWrite, PrintTextFile("frmADC", blnPrintEngg), clsRegisterUpdatesADC.GetRegUpdates().Registers, "Fuel Gauge Module", blnPrintEngg)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Writes one module section: the details table from al, then one summary line per trim
    ''' register in lstBReg. The summary uses the same filter as PrintTextFile (FTrim = 1, with
    ''' No_Doc registers only in the engineering copy), so both tables cover the same registers.
    ''' </summary>
    Private Sub PrintFileHelper(ByVal oWrite As System.IO.StreamWriter, ByVal al As ArrayList, ByVal lstBReg As List(Of BadgerRegister), ByVal strModuleName As String, ByVal blnPrintEngg As Boolean)
        Dim BadgerClassObject As New clsCommonFunctions
        Dim objRegUpdatesCharger As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates()
        Dim objRegUpdatesADC As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
        Dim strbinary As String
        Dim strdecimal As String
        Dim strhex As String
        Dim intBitMask As Integer
        Dim binMask As String

        Dim sLine1 As New PrintLine
        With oWrite
            .WriteLine("{0, 50}", "SMB1380 " & strModuleName & " Configuration Register Details")
            .WriteLine()
            .WriteLine()
            .WriteLine("{0,10}{1,50}{2,40}", "Description", "Value", "Register Bits")
            .WriteLine()
            .WriteLine()
            .WriteLine()

            ' Each ArrayList item is unboxed back to a PrintLine. Description is cut to 55
            ' characters in a 57-wide column and Value to 29 in a 30-wide column to keep the
            ' columns aligned, while RegisterBit is not cut.
            For intcnt As Integer = 0 To al.Count - 1
                sLine1 = al.Item(intcnt)
                .WriteLine("{0,-57}{1,-30}{2,-25}", Left(sLine1.Description, 55), Left(sLine1.Value, 29), sLine1.RegisterBit)
            Next
            .WriteLine()
            .WriteLine()
            .WriteLine("{0, 36}", "SMB1380 " & strModuleName & " Configuration Register Summary")
            .WriteLine()
            .WriteLine()
            ' The fifth heading appears only on the engineering copy, matching the mask column
            ' written below.
            If blnPrintEngg Then
                .WriteLine("{0,-15}{1,-15}{2,-15}{3,-15}{4,-15}", "Register", "Hex", "Decimal", "Binary", "Trim Mask")
            Else
                .WriteLine("{0,-15}{1,-15}{2,-15}{3,-15}{4,-15}", "Register", "Hex", "Decimal", "Binary", "")
            End If
            .WriteLine()
            For Each br As BadgerRegister In lstBReg
                If br.FTrim = 1 Then
                    ' Registers marked No_Doc are left out of the customer copy.
                    If br.No_Doc = 1 And blnPrintEngg = False Then Continue For
                    ' Worked example: a register value of 5 gives hex 05 and decimal 005, and the
                    ' base-2 text is left-padded with zeros to eight digits.
                    strhex = Hex(br.RegisterValue).PadLeft(2, "0")
                    strbinary = BadgerClassObject.ConvertDecToBaseN(br.RegisterValue, 2)
                    strbinary = strbinary.ToString().PadLeft(8, "0")
                    strdecimal = (br.RegisterValue).ToString.PadLeft(3, "0")
                    ' The mask source is chosen by comparing strModuleName with the exact strings
                    ' PrintFile passes. Any other name gives a mask of 0, which prints as
                    ' 00000000.
                    If strModuleName = "Charger Module" Then
                        intBitMask = objRegUpdatesCharger.GetTrimMask(br.FullAddress)
                    ElseIf strModuleName = "Fuel Gauge Module" Then
                        intBitMask = objRegUpdatesADC.GetTrimMask(br.FullAddress)
                    Else
                        intBitMask = 0
                    End If
                    ' Set bits become X so the column marks the trimmed bits: a mask of 12 gives
                    ' 00001100 and then 0000XX00. PadLeft never shortens, so a mask wider than
                    ' eight bits prints in full.
                    binMask = System.Convert.ToString(intBitMask, 2).PadLeft(8, "0")
                    binMask = binMask.Replace("1", "X")
                    If blnPrintEngg Then
                        ' The address is padded to five hex digits, so 0x9F1 prints as 009F1.
                        .WriteLine("{0,-15}{1,-15}{2,-15}{3,-15}{4,-15}", Hex(br.FullAddress).PadLeft(5, "0"), strhex, strdecimal, strbinary, binMask)
                    Else
                        .WriteLine("{0,-15}{1,-15}{2,-15}{3,-15}{4,-15}", Hex(br.FullAddress).PadLeft(5, "0"), strhex, strdecimal, strbinary, "")
                    End If
                End If
            Next
            .WriteLine()
            .WriteLine()
        End With
    End Sub
    ''' <summary>
    ''' Collects the details rows for one form: a group of rows per trim register with a blank row
    ''' after each group, then five blank rows and a checksum row. Any form name other than
    ''' frmCharger or frmADC returns Nothing, so callers must pass one of those two names.
    ''' </summary>
    Private Function PrintTextFile(ByVal strFormName As String, ByVal blnEnggMode As Boolean) As ArrayList
        Dim lstBadgerRegister As New List(Of BadgerRegister)
        Dim lstBadgerSettingsAL As List(Of clsBadgerMain.BadgerSettings)
        Dim bm As clsBadgerMain = clsBadgerMain.GetBadgerMain(strFormName)
        Dim AL1 As ArrayList
        Dim sLine1 As New PrintLine
        AL1 = New ArrayList
        Dim mainCtrl1 As Control
        Dim lngReg As Long
        Dim strCheckSum As String = ""

        Dim tCtrl1 As TabControl
        ' Each case takes the form's tab control, which is searched for controls, along with its
        ' GUICheckSum text and the register list of the matching register-updates object.
        Select Case strFormName
            Case "frmCharger"
                Dim frmCharger As frmCharger = CType(clsProjectGlobals.Controller.GetFormInstance("frmCharger", False), frmCharger)
                tCtrl1 = frmCharger.tabMain
                strCheckSum = frmCharger.GUICheckSum
                Dim objRegUpdatesCharger As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates()
                lstBadgerRegister = objRegUpdatesCharger.Registers
            Case "frmADC"
                Dim frmADC As frmADC = CType(clsProjectGlobals.Controller.GetFormInstance("frmADC", False), frmADC)
                tCtrl1 = frmADC.tabMain
                strCheckSum = frmADC.GUICheckSum
                Dim objRegUpdatesADC As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
                lstBadgerRegister = objRegUpdatesADC.Registers
            Case Else
                Return Nothing
        End Select

        Select Case strFormName
            Case "frmCharger", "frmADC"
                For Each br As BadgerRegister In lstBadgerRegister
                    If br.FTrim = 1 Then
                        If br.No_Doc = 1 And blnEnggMode = False Then Continue For
                        lngReg = br.FullAddress
                        ' bm(lngReg) is the default-property lookup of the settings for that
                        ' register. Each setting names a bit field (starting bit, width and type)
                        ' whose control is then looked up on the tabs.
                        lstBadgerSettingsAL = bm(lngReg)
                        For Each l1 As clsBadgerMain.BadgerSettings In lstBadgerSettingsAL
                            mainCtrl1 = bm.GetControlFromRegBit(tCtrl1, lngReg, l1.StartingBit, l1.NumOfBits, l1.RegType)
                            ' A field with no control shows a message box naming the register in
                            ' hex and its bits. That field is left out of the report, and the loop
                            ' moves on to the next field.
                            If mainCtrl1 Is Nothing Then
                                MsgBox("Could not find matching control for: " & ControlChars.NewLine & "Register: " & Hex(lngReg) & ControlChars.NewLine & "Bit: " & l1.StartingBit & ControlChars.NewLine & "Num of bits: " & l1.NumOfBits)
                                Continue For
                            End If
                            ' GetPrintInfo receives sLine1 by value and adds its own copies, so
                            ' nothing it writes comes back here. It may add zero, one or several
                            ' rows.
                            GetPrintInfo(AL1, sLine1, mainCtrl1, lngReg, l1, bm, False)

                        Next
                        ' This blank row separates the register's group from the next one in the
                        ' details table.
                        sLine1.Description = ""
                        sLine1.Value = ""
                        sLine1.RegisterBit = ""
                        AL1.Add(sLine1)
                    End If
                Next
        End Select

        ' Five blank rows set the checksum apart from the last group. Because Add stores a copy of
        ' the structure, refilling sLine1 between calls leaves the rows already added unchanged.
        sLine1.Description = ""
        sLine1.Value = ""
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        sLine1.Description = ""
        sLine1.Value = ""
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        sLine1.Description = ""
        sLine1.Value = ""
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        sLine1.Description = ""
        sLine1.Value = ""
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        sLine1.Description = ""
        sLine1.Value = ""
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        ' The checksum row is always the final row of the list.
        sLine1.Description = "Checksum: "
        sLine1.Value = strCheckSum
        sLine1.RegisterBit = ""
        AL1.Add(sLine1)
        Return AL1
    End Function
    ''' <summary>
    ''' Turns one control into report rows for one bit field. A control only counts when its
    ''' Register, StartingBit and NumOfBits equal the field's, it is not HiddenInGUI and its
    ''' PartFamilyList passes SearchPartFamily; VB's And evaluates every one of these tests. Types
    ''' are matched by their upper-cased name, and any other type adds nothing.
    ''' </summary>
    Private Shared Sub GetPrintInfo(ByVal AL1 As ArrayList, ByVal sLine1 As PrintLine, ByVal mainCtrl1 As Control, ByVal intReg1 As Integer, ByVal s1 As clsBadgerMain.BadgerSettings, ByVal bm As clsBadgerMain, ByVal blnGetDUDTextFromControl As Boolean)
        Dim sType1 As String = mainCtrl1.GetType.Name.ToUpper
        Select Case sType1
            ' A panel groups several controls, and each matching child adds its own row. The
            ' description is the panel's Tag, except for check boxes, which use their own text.
            Case "BadgerPanel".ToUpper
                For Each T1 As Object In mainCtrl1.Controls
                    Dim s As String = T1.GetType.Name.ToUpper
                    Select Case s
                        Case "BadgerRadioButton".ToUpper
                            Dim ctrl1 As Control = T1
                            Dim ctrl As SMB1380GUI.BadgerControls.BadgerRadioButton = CType(ctrl1, SMB1380GUI.BadgerControls.BadgerRadioButton)
                            If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                                ' Only the checked radio button of a group adds a row, so the
                                ' field shows just the selected option, by its text.
                                If ctrl.Checked Then
                                    sLine1.Description = CType(mainCtrl1.Tag, String)
                                    sLine1.Value = ctrl1.Text
                                    sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                    ' Golden settings get a trailing * on their register-bit text;
                                    ' every branch below applies the same marking.
                                    If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                                        sLine1.RegisterBit = sLine1.RegisterBit & "*"
                                    End If
                                    AL1.Add(sLine1)
                                End If
                            End If
                        Case "BadgerCheckBox".ToUpper
                            Dim ctrl1 As Control = T1
                            Dim ctrl As SMB1380GUI.BadgerControls.BadgerCheckBox = CType(ctrl1, SMB1380GUI.BadgerControls.BadgerCheckBox)
                            If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                                sLine1.Description = ctrl1.Text
                                If ctrl.Checked Then
                                    sLine1.Value = "Yes"
                                Else
                                    sLine1.Value = "No"
                                End If
                                sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                                    sLine1.RegisterBit = sLine1.RegisterBit & "*"
                                End If
                                AL1.Add(sLine1)
                            End If
                        Case "BadgerTrackBar".ToUpper
                            Dim ctrl1 As Control = T1
                            Dim ctrl As SMB1380GUI.BadgerControls.BadgerTrackBar = CType(ctrl1, SMB1380GUI.BadgerControls.BadgerTrackBar)
                            If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                                ' These two track bars print the track bar Value like the
                                ' others.
                                Select Case ctrl1.Name
                                    Case "trkLBVDT"
                                        sLine1.Description = CType(mainCtrl1.Tag, String)
                                        sLine1.Value = CType(ctrl.Value, String)
                                        sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                    Case "trkFloatVoltage"
                                        sLine1.Description = CType(mainCtrl1.Tag, String)
                                        sLine1.Value = CType(ctrl.Value, String)
                                        sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                    Case Else
                                        sLine1.Description = CType(mainCtrl1.Tag, String)
                                        sLine1.Value = CType(ctrl.Value, String)
                                        sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                End Select
                                If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                                    sLine1.RegisterBit = sLine1.RegisterBit & "*"
                                End If
                                AL1.Add(sLine1)
                            End If

                        Case "BadgerComboBox".ToUpper
                            Dim ctrl1 As Control = T1
                            Dim ctrl As SMB1380GUI.BadgerControls.BadgerComboBox = CType(ctrl1, SMB1380GUI.BadgerControls.BadgerComboBox)
                            If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                                sLine1.Description = CType(mainCtrl1.Tag, String)
                                ' Inside a panel the combo box reports its Text, while a
                                ' standalone combo box further down reports SelectedItem.
                                sLine1.Value = ctrl.Text.ToString
                                sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                                    sLine1.RegisterBit = sLine1.RegisterBit & "*"
                                End If
                                AL1.Add(sLine1)
                            End If
                        Case "BadgerDomainUpDown".ToUpper
                            Dim ctrl1 As Control = T1
                            Dim ctrl As SMB1380GUI.BadgerControls.BadgerDomainUpDown = CType(ctrl1, SMB1380GUI.BadgerControls.BadgerDomainUpDown)
                            If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                                ' blnGetDUDTextFromControl picks the description: either the panel
                                ' Tag, or the panel name with every "dud" removed (dudVoltage
                                ' gives Voltage). Both callers in this file pass False.
                                If Not blnGetDUDTextFromControl Then
                                    sLine1.Description = CType(mainCtrl1.Tag, String)
                                Else
                                    sLine1.Description = mainCtrl1.Name.Replace("dud", "")
                                End If
                                ' Here the value is SelectedItem, whereas a standalone domain
                                ' up-down reports its Text.
                                sLine1.Value = ctrl.SelectedItem.ToString
                                sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                                If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                                    sLine1.RegisterBit = sLine1.RegisterBit & "*"
                                End If
                                AL1.Add(sLine1)
                            End If
                    End Select
                Next
            ' A standalone check box uses its own text as the description and prints Yes or No.
            ' This upper-cased string equals the panel case's BADGERCHECKBOX.
            Case "BadgerCheckbox".ToUpper
                Dim chk1 As SMB1380GUI.BadgerControls.BadgerCheckBox = CType(mainCtrl1, SMB1380GUI.BadgerControls.BadgerCheckBox)
                If chk1.Register = intReg1 And chk1.StartingBit = s1.StartingBit And chk1.NumOfBits = s1.NumOfBits And Not (chk1.HiddenInGUI) And bm.SearchPartFamily(chk1.PartFamilyList) Then
                    sLine1.Description = chk1.Text
                    If chk1.Checked Then
                        sLine1.Value = "Yes"
                    Else
                        sLine1.Value = "No"
                    End If
                    sLine1.RegisterBit = chk1.RegisterBitDescNoType()
                    If chk1.SettingType = clsBadgerMain.SettingType.Golden Then
                        sLine1.RegisterBit = sLine1.RegisterBit & "*"
                    End If
                    AL1.Add(sLine1)
                End If
            Case "BadgerComboBox".ToUpper
                Dim cM1 As SMB1380GUI.BadgerControls.BadgerComboBox = CType(mainCtrl1, SMB1380GUI.BadgerControls.BadgerComboBox)
                If cM1.Register = intReg1 And cM1.StartingBit = s1.StartingBit And cM1.NumOfBits = s1.NumOfBits And Not (cM1.HiddenInGUI) And bm.SearchPartFamily(cM1.PartFamilyList) Then
                    sLine1.Description = CType(mainCtrl1.Tag, String)
                    sLine1.Value = cM1.SelectedItem.ToString
                    sLine1.RegisterBit = cM1.RegisterBitDescNoType()
                    If cM1.SettingType = clsBadgerMain.SettingType.Golden Then
                        sLine1.RegisterBit = sLine1.RegisterBit & "*"
                    End If
                    AL1.Add(sLine1)
                End If
            Case "BadgerDomainUpDown".ToUpper
                Dim ctrl As SMB1380GUI.BadgerControls.BadgerDomainUpDown = CType(mainCtrl1, SMB1380GUI.BadgerControls.BadgerDomainUpDown)
                If ctrl.Register = intReg1 And ctrl.StartingBit = s1.StartingBit And ctrl.NumOfBits = s1.NumOfBits And Not (ctrl.HiddenInGUI) And bm.SearchPartFamily(ctrl.PartFamilyList) Then
                    If Not blnGetDUDTextFromControl Then
                        sLine1.Description = CType(mainCtrl1.Tag, String)
                    Else
                        sLine1.Description = mainCtrl1.Name.Replace("dud", "")
                    End If
                    sLine1.Value = ctrl.Text.ToString
                    sLine1.RegisterBit = ctrl.RegisterBitDescNoType()
                    If ctrl.SettingType = clsBadgerMain.SettingType.Golden Then
                        sLine1.RegisterBit = sLine1.RegisterBit & "*"
                    End If
                    AL1.Add(sLine1)
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Builds a one-line summary of a single register from the given tab control, writing each row
    ''' as "Description, Value; ". For example, rows (A, 1) and (B, Yes) give "A, 1; B, Yes; ".
    ''' Unlike PrintTextFile, it does not check FTrim or No_Doc, and it returns an empty string when
    ''' no control yields a row.
    ''' </summary>
    Public Function GetRegisterDescriptions(ByVal br As BadgerRegister, ByVal tabCtrl As TabControl, ByVal strFormName As String) As String
        Dim BC As New clsBitManipulation
        Dim bm As clsBadgerMain = clsBadgerMain.GetBadgerMain(strFormName)
        Dim lngReg As Long = br.FullAddress
        Dim lstBadgerSettings As List(Of clsBadgerMain.BadgerSettings) = bm(lngReg)
        Dim AL1 As New ArrayList
        For Each l1 As clsBadgerMain.BadgerSettings In lstBadgerSettings
            Dim mainCtrl1 As Control
            mainCtrl1 = bm.GetControlFromRegBit(tabCtrl, lngReg, l1.StartingBit, l1.NumOfBits, l1.RegType)
            If mainCtrl1 Is Nothing Then
                MsgBox("Could not find matching control for: " & ControlChars.NewLine & "Register: " & Hex(lngReg) & ControlChars.NewLine & "Bit: " & l1.StartingBit & ControlChars.NewLine & "Num of bits: " & l1.NumOfBits)
                Continue For
            End If
            ' Dim on a structure gives a default PrintLine, and GetPrintInfo fills its own copy.
            Dim sLine1 As PrintLine
            GetPrintInfo(AL1, sLine1, mainCtrl1, lngReg, l1, bm, False)
        Next
        Dim strText As String = ""
        For Each obj As Object In AL1
            Dim sLine As PrintLine = CType(obj, PrintLine)
            strText &= sLine.Description & ", " & sLine.Value & "; "
        Next
        Return strText
    End Function
End Class
