' Collects the register-bit fields behind a Badger register GUI form, and finds the control bound
' to a given field. GetBadgerMain builds one instance per known form name (frmCharger, frmRevId,
' frmADC) and caches it in a shared field, unless gblnSambaMode forces a rebuild; the string
' overload only returns what is cached. The constructor walks the form twice. The first walk reads
' control settings through the tab pages, and while doing so sets each control's Visible from its
' HiddenInGUI flag and part family list. The second walk reads the status tabs, the status group
' boxes and grpCommand. The merged list is sorted by register ascending and starting bit
' descending; the query properties and FindMissingBits work on that list, while the
' Get...FromRegBit functions search the live control tree through ScanBadgerContainer. A part
' family list counts as present only when it contains SMB1380.
Imports Microsoft.VisualBasic.PowerPacks
Imports SMB1380GUI.BadgerControls

''' <summary>Class to hold the BadgerSettings to take in and access data on the settings in the Badger program.</summary>
Public Class clsBadgerMain
    ''' <summary>
    ''' Cached instance for the frmCharger form. GetBadgerMain(Form) fills it and the string
    ''' overload returns it as it is; it stays Nothing until the Form overload has run for that form
    ''' name.
    ''' </summary>
    Private Shared BadgerMainCharger As clsBadgerMain
    ''' <summary>
    ''' Cached instance for frmRevId, filled and read the same way as the charger instance.
    ''' </summary>
    Private Shared BadgerMainRevId As clsBadgerMain
    ''' <summary>
    ''' Cached instance for frmADC, filled and read the same way as the charger instance.
    ''' </summary>
    Private Shared BadgerMainADC As clsBadgerMain
#Region "Badger Settings GUI Related"
    ''' <summary>
    ''' Every setting found on the form, built once in the constructor and kept sorted by register
    ''' ascending, then starting bit descending. The query properties filter this list.
    ''' BadgerSettingsList hands out the list itself, so a caller that changes it changes the cached
    ''' instance's data.
    ''' </summary>
    Private _lstBadgerSettings As List(Of clsBadgerMain.BadgerSettings)
    Private lstRegTypes As New List(Of clsBadgerGlobals.BadgerRegisterTypeStructure)
    Public Const ControlCategory As String = "Badger Specific Settings"
    ''' <summary>private constructor for a Badger Main class.</summary>
    ''' <remarks>If you create this without the form it will only produce registers, you will not be able to get data from the gui.</remarks>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Builds the settings list from a live form. The form name, compared in upper case, picks the
    ''' register type id passed to BadgerRegisterType: 1 for frmCharger and 0 for any other name.
    ''' Building changes the form, because the control scan sets Visible on each Badger control it
    ''' reads.
    ''' </summary>
    Private Sub New(ByVal frmM As Form)
        Dim strName As String = frmM.Name.ToUpper
        Dim regTypeID As Integer = 0

        Select Case strName
            Case "frmCharger".ToUpper
                regTypeID = 1
            Case Else
        End Select

        Dim brt As New BadgerRegisterType(regTypeID)
        lstRegTypes = brt.GetRegisterTypes
        'using recursive method to get all badger settings and locations in the GUI
        _lstBadgerSettings = GetBadgerSettingsFromControls(frmM)
        ' Status and grpCommand settings are appended after the control settings. The sort below
        ' interleaves them by register, so the order in which they were found is not kept.
        _lstBadgerSettings.AddRange(GetBadgerStatusSettingsFromControls(frmM))
        'sort the list by register and bit
        Dim sortHelper As New SortRegisterBitHelper
        ' List.Sort is not stable, so two settings with the same register and starting bit, such
        ' as a control field and a status field at the same bits, come out in no fixed order
        ' relative to each other.
        _lstBadgerSettings.Sort(sortHelper)
    End Sub
    ''' <summary>Pass in the form you want this class to utilize.</summary>
    ''' <param name="frm2">Form name should be frmCharger, frmRevId or frmADC</param>
    ''' <returns>Badger class for the form that was passed in.</returns>
    Public Shared Function GetBadgerMain(ByVal frm2 As Form) As clsBadgerMain
        ' Upper-cases the name so the match ignores case. The cache is keyed only by form name: a
        ' later call with a different form object of the same name returns the list built from the
        ' first form. When gblnSambaMode is True, every call rebuilds and replaces the cached
        ' instance instead. Unknown names return Nothing without building anything.
        Select Case frm2.Name.ToUpper
            Case "frmCharger".ToUpper
                If BadgerMainCharger Is Nothing Or clsProjectGlobals.gblnSambaMode = True Then
                    BadgerMainCharger = New clsBadgerMain(frm2)
                End If
                Return BadgerMainCharger
            Case "frmRevId".ToUpper
                If BadgerMainRevId Is Nothing Or clsProjectGlobals.gblnSambaMode = True Then
                    BadgerMainRevId = New clsBadgerMain(frm2)
                End If
                Return BadgerMainRevId
            Case "frmADC".ToUpper
                If BadgerMainADC Is Nothing Or clsProjectGlobals.gblnSambaMode = True Then
                    BadgerMainADC = New clsBadgerMain(frm2)
                End If
                Return BadgerMainADC
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>Passing the strModuleFormName name will find the form you want this class to utilize.</summary>
    ''' <param name="strModuleFormName">Form name should be frmCharger, frmRevId or frmADC</param>
    ''' <returns>Badger class for the form that was found.</returns>
    Public Shared Function GetBadgerMain(ByVal strModuleFormName As String) As clsBadgerMain
        ' Reads the cache only and never builds. It returns Nothing for an unknown name, and also
        ' for a known name whose Form overload has not been called yet.
        Select Case strModuleFormName.ToUpper
            Case "frmCharger".ToUpper
                Return BadgerMainCharger
            Case "frmRevId".ToUpper
                Return BadgerMainRevId
            Case "frmADC".ToUpper
                Return BadgerMainADC
            Case Else
                Return Nothing
        End Select

    End Function
    ''' <summary>Enumerates the different types of registers found within the gui.</summary>
    Public Enum SummitRegisterType
        ''' <summary>
        ''' Values run 0 to 5 in declaration order. BadgerSettings stores this as an Integer, so the
        ''' numbers matter; Badger (5) is the default SummitType of a new setting.
        ''' </summary>
        Configuration = 0
        Status
        Command
        Factory
        Trim
        Badger
    End Enum
    Public Enum SettingType
        ''' <summary>
        ''' Values run 0 to 4. BadgerSettings holds one of these and defaults to Other.
        ''' </summary>
        Configuration = 0
        Golden 'register setting in golden mode
        Trim
        Unused
        Other
    End Enum

#End Region
#Region "Helper Classes"
    'see BadgerSettings below
    Public Class SortRegisterBitHelper
        Implements IComparer(Of clsBadgerMain.BadgerSettings)
        ''' <summary>
        ''' Orders by register ascending, then by starting bit descending, so fields read from bit 7
        ''' down. Example: (reg 3, bit 7), (reg 3, bit 4), (reg 4, bit 0). FindMissingBits depends
        ''' on this order within a register.
        ''' </summary>
        Function Compare(ByVal x As clsBadgerMain.BadgerSettings, ByVal y As clsBadgerMain.BadgerSettings) As Integer Implements IComparer(Of clsBadgerMain.BadgerSettings).Compare
            If x.Register < y.Register Then
                Return -1
            ElseIf x.Register > y.Register Then
                Return 1
            Else
                'so our register is equal, check bits. Important to note that beside Command Ctrl the GSB must be sorted desc order
                If x.StartingBit < y.StartingBit Then
                    ' Results are reversed here to get the descending bit order: a lower starting
                    ' bit sorts after a higher one.
                    Return 1
                ElseIf x.StartingBit > y.StartingBit Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Compares register only, so after a sort with it the bit order within a register is not
    ''' fixed.
    ''' </summary>
    Public Class SortRegisterHelper
        Implements IComparer(Of clsBadgerMain.BadgerSettings)
        Function Compare(ByVal x As clsBadgerMain.BadgerSettings, ByVal y As clsBadgerMain.BadgerSettings) As Integer Implements IComparer(Of clsBadgerMain.BadgerSettings).Compare
            If x.Register < y.Register Then
                Return -1
            ElseIf x.Register > y.Register Then
                Return 1
            Else
                Return 0
            End If
        End Function
    End Class

    ''' <summary>
    ''' Sorts by starting bit ascending, the reverse of the bit order SortRegisterBitHelper
    ''' produces; a list sorted with it does not suit FindMissingBits.
    ''' </summary>
    Public Class SortStartingBitHelper
        Implements IComparer(Of clsBadgerMain.BadgerSettings)
        Function Compare(ByVal x As clsBadgerMain.BadgerSettings, ByVal y As clsBadgerMain.BadgerSettings) As Integer Implements IComparer(Of clsBadgerMain.BadgerSettings).Compare
            If x.StartingBit < y.StartingBit Then
                Return -1
            ElseIf x.StartingBit > y.StartingBit Then
                Return 1
            Else
                Return 0
            End If
        End Function
    End Class
#End Region

#Region "Badger Settings Data Structure"
    ''' <summary>
    ''' One register field: register number, starting bit, width and register type, plus the kind of
    ''' control it came from and its part family list. Instances are created by UpdateControlList,
    ''' by the radio-button branch of GetBadgerSettingsFromParent and by GetBadgerStatusControls.
    ''' </summary>
    Public Class BadgerSettings
        Implements clsBadgerIF.IBadgerRegisterBit
        Implements IComparable
        ''' <summary>
        ''' Set from the strType passed to UpdateControlList (Panel, CheckBox, RadioButton,
        ''' TrackBar, ComboBox or DomainUpDown). It stays empty for status settings, which are built
        ''' without it.
        ''' </summary>
        Private _ControlType As String = ""
        ''' <summary>
        ''' Defaults to CONTROL; the status scan overwrites it with STATUS.
        ''' </summary>
        Private _RegType As BadgerRegisterType.BadgerRegisterTypes = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Private _Register As Integer = 0
        Private _NumOfBits As Byte = 0
        ''' <summary>
        ''' Highest bit of the field. FindMissingBits treats the field as covering StartingBit down
        ''' to StartingBit - NumOfBits + 1; for example, start 7 with 3 bits covers bits 7, 6 and 5.
        ''' </summary>
        Private _StartingBit As Byte = 0
        ''' <summary>
        ''' Has no initializer, so it is Nothing until a scan copies a part family list into it. The
        ''' radio-button settings built in GetBadgerSettingsFromParent never set it.
        ''' </summary>
        Private _PartFamily As String
        ''' <summary>
        ''' None of the scans in this class assign SummitType, so settings built here keep Badger,
        ''' and RegisterBitDesc passes that value on.
        ''' </summary>
        Private _SummitType As SummitRegisterType = SummitRegisterType.Badger 'default unknown type
        Private _SettingType As clsBadgerMain.SettingType = clsBadgerMain.SettingType.Other

        ''' <summary>
        ''' Used when a list of settings is sorted without a comparer; it compares register only.
        ''' The argument is cast directly, so passing anything other than a BadgerSettings raises
        ''' InvalidCastException.
        ''' </summary>
        Private Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
            Dim settingBS As clsBadgerMain.BadgerSettings = CType(obj, clsBadgerMain.BadgerSettings)
            If Me.Register < settingBS.Register Then
                Return -1
            ElseIf Me.Register > settingBS.Register Then
                Return 1
            Else
                Return 0
            End If
        End Function

        Public Property ControlType() As String
            Get
                Return _ControlType
            End Get
            Set(ByVal value As String)
                _ControlType = value
            End Set
        End Property

        Public Property NumOfBits() As Byte Implements clsBadgerIF.IBadgerRegisterBit.NumOfBits
            Get
                Return _NumOfBits
            End Get
            Set(ByVal value As Byte)
                _NumOfBits = value
            End Set
        End Property

        ''' <summary>
        ''' Exposed as Long for the interface but held in an Integer field, so the value is narrowed
        ''' when set.
        ''' </summary>
        Public Property Register() As Long Implements clsBadgerIF.IBadgerRegisterBit.Register
            Get
                Return _Register
            End Get
            Set(ByVal value As Long)
                _Register = value
            End Set
        End Property

        ''' <summary>
        ''' Stored in a BadgerRegisterTypes field. The Integer getter and setter convert through the
        ''' enum's numeric value, which is what BadgerSettingsListRegisterByType compares against.
        ''' </summary>
        Public Property RegType() As Integer
            Get
                Return _RegType
            End Get
            Set(ByVal value As Integer)
                _RegType = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of a SummitRegisterType value; BadgerSettingsListRegisterBySummitType
        ''' compares against it.
        ''' </summary>
        Public Property SummitType() As Integer
            Get
                Return _SummitType
            End Get
            Set(ByVal value As Integer)
                _SummitType = value
            End Set
        End Property

        ''' <summary>
        ''' String view of a SettingType value. The setter converts the string to the enum and the
        ''' getter converts the enum back to a string, so any string assigned must be convertible.
        ''' </summary>
        Public Property SettingType() As String
            Get
                Return _SettingType
            End Get
            Set(ByVal value As String)
                _SettingType = value
            End Set
        End Property

        ''' <summary>
        ''' Creates a new clsBadgerControls on every call and hands it the summit type, register,
        ''' starting bit and width to build the description.
        ''' </summary>
        Public Function RegisterBitDesc() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDesc
            Dim bc As New clsBadgerControls
            Return bc.RegisterBitDesc(_SummitType, _Register, _StartingBit, _NumOfBits)
        End Function

        ''' <summary>
        ''' Works like RegisterBitDesc but passes no summit type.
        ''' </summary>
        Public Function RegisterBitDescNoType() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDescNoType
            Dim bc As New clsBadgerControls
            Return bc.RegisterBitDescNoType(_Register, _StartingBit, _NumOfBits)
        End Function

        Public Property StartingBit() As Byte Implements clsBadgerIF.IBadgerRegisterBit.StartingBit
            Get
                Return _StartingBit
            End Get
            Set(ByVal value As Byte)
                _StartingBit = value
            End Set
        End Property

        Public Property PartFamily() As String
            Get
                Return _PartFamily
            End Get
            Set(ByVal value As String)
                _PartFamily = value
            End Set
        End Property
    End Class
#End Region
    ''' <summary>This is the coolest thing yet!!!</summary>
    ''' <remarks>Returns the list of Badger settings extracted from the GUI.</remarks>
    Public ReadOnly Property BadgerSettingsList() As List(Of BadgerSettings)
        Get
            ' Returns the internal list itself, not a copy.
            Return _lstBadgerSettings
        End Get
    End Property

    ''' <summary>Returns the list of Badger settings for a particular register.</summary>
    Default Public ReadOnly Property BadgerSettingsListByRegister(ByVal intReg As Integer) As List(Of BadgerSettings)
        Get
            ' This is the default property, so an instance can be indexed by register number.
            ' FindAll returns a new list in the stored order, which keeps starting bits descending
            ' and so suits FindMissingBits directly. An unknown register gives an empty list.
            Return _lstBadgerSettings.FindAll(Function(p) p.Register = intReg)
        End Get
    End Property

    ''' <summary>Returns the list of Badger settings for a particular register type.</summary>
    Public ReadOnly Property BadgerSettingsListRegisterByType(ByVal intRegType As BadgerRegisterType.BadgerRegisterTypes) As List(Of BadgerSettings)
        Get
            ' Filters on RegType. Status settings carry STATUS; all others carry whatever register
            ' type their control, or for radio buttons their panel, reported.
            Return _lstBadgerSettings.FindAll(Function(p) p.RegType = intRegType)
        End Get
    End Property

    ''' <summary>Returns the list of Badger settings for a particular Summit register type.</summary>
    Public ReadOnly Property BadgerSettingsListRegisterBySummitType(ByVal intRegType As SummitRegisterType) As List(Of BadgerSettings)
        Get
            ' Filters on SummitType, which settings built here leave at Badger.
            Return _lstBadgerSettings.FindAll(Function(p) p.SummitType = intRegType)
        End Get
    End Property

    ''' <summary>Search through the bit fields and check for missing bits in the register.</summary>
    Public Function FindMissingBits(ByVal lst As List(Of BadgerSettings)) As String
        ' The result lists the missing bit numbers as digits with no separators, from high to low.
        ' An empty result means bits 7 to 0 are all covered.
        Dim strPrompt As String = ""
        Dim tmpBit As Integer = 0
        ' The list must hold one register, sorted by StartingBit descending, as
        ' SortRegisterBitHelper leaves it. Example: fields (start 7, 3 bits) and (start 3, 3 bits)
        ' give "40". Bit 4 is logged in the loop and bit 0 by the final loop. An empty list
        ' returns "76543210".
        Dim intBit As Integer = 7 'the interger used to count from high bit
        For Each oSetting As BadgerSettings In lst
            tmpBit = oSetting.StartingBit
            'we start with the first bit 7. if it is not, missing bit then add missing bit
            While intBit >= 0
                ' A setting whose starting bit is above the expected bit, or that overlaps the
                ' previous field, never equals intBit. The inner loop then logs every remaining
                ' bit down to 0, and later settings add nothing. Example: fields (7, 4 bits) and
                ' (5, 2 bits) give "3210".
                If tmpBit <> intBit Then
                    strPrompt = strPrompt & intBit 'log missing bits
                    intBit -= 1
                Else
                    ' Moves to the bit just below this field; start 7 with 3 bits sets intBit to
                    ' 4. A width of 0 leaves intBit on the same bit, so the next field must start
                    ' there to match.
                    intBit = tmpBit - oSetting.NumOfBits
                    Exit While
                End If
            End While
        Next
        ' Every remaining expected bit down to 0 is logged here. With fields (7, 3 bits) and
        ' (3, 2 bits) the loop ends with intBit at 1, so bits 1 and 0 are added.
        While intBit >= 0
            strPrompt = strPrompt & intBit 'log missing bits for lsb
            intBit -= 1
        End While
        Return strPrompt
    End Function

    ''' <summary>
    ''' Reviews the string of part families to add to the field of each badger registry object.
    ''' </summary>
    ''' <param name="strPF">Ex: SMB1380, SMB1382 or SMB1380</param>
    ''' <returns>Boolean</returns>
    Public Function SearchPartFamily(ByVal strPF As String) As Boolean
        ' VB compares an empty string as equal to Nothing, so both Nothing and "" return False.
        If strPF = Nothing Then
            Return False
        Else
            ' Splits on commas and trims each entry, so only an entry that is exactly SMB1380
            ' counts. " SMB1382, SMB1380 " returns True, while "SMB1380A" or "SMB1380/SMB1382"
            ' returns False.
            Dim parts() As String = strPF.Split(",")
            Dim partFamily As String = "SMB1380"
            For i As Integer = 0 To parts.Length - 1
                If parts(i).Trim = partFamily.Trim Then
                    Return True
                End If
            Next
            Return False
        End If
    End Function

    ''' <summary>Search throught he control type objects and find if the part family is enabled.</summary>
    ''' <returns>Boolean result on if Badger control is visible</returns>
    ''' <remarks>January 7, 2014 old code had a all option. This te is no longer necessary in the .gui file.</remarks>
    Private Function BadgerControlVisible(ByVal ctlBadger As Control, ByVal strControlType As String) As Boolean
        ' HiddenInGUI is checked before the part family, so a hidden control stays hidden whatever
        ' its list holds. Type names not listed here, such as BadgerStatusLabel, return False.
        Select Case strControlType.ToUpper
            Case "BadgerPanel".ToUpper
                If CType(ctlBadger, BadgerPanel).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerPanel).PartFamilyList)
            Case "BadgerCheckBox".ToUpper
                If CType(ctlBadger, BadgerCheckBox).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerCheckBox).PartFamilyList)
            Case "BadgerRadioButton".ToUpper
                If CType(ctlBadger, BadgerRadioButton).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerRadioButton).PartFamilyList)
            Case "BadgerTrackBar".ToUpper
                If CType(ctlBadger, BadgerTrackBar).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerTrackBar).PartFamilyList)
            Case "BadgerComboBox".ToUpper
                If CType(ctlBadger, BadgerComboBox).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerComboBox).PartFamilyList)
            Case "BadgerDomainUpDown".ToUpper
                If CType(ctlBadger, BadgerDomainUpDown).HiddenInGUI Then Return False
                Return SearchPartFamily(CType(ctlBadger, BadgerDomainUpDown).PartFamilyList)
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Turns one Badger control into its settings and sets that control's Visible; for a
    ''' BadgerPanel it also sets Visible on the direct children it reads. Standalone controls give
    ''' one setting each. Any other type gives an empty list and is left untouched.
    ''' </summary>
    Private Function GetBadgerSettingsFromParent(ByVal ctlParent As Control) As List(Of BadgerSettings)
        Dim lstBadgerSettings As New List(Of BadgerSettings)
        Dim bs As BadgerSettings
        Dim blnControlAdded As Boolean = False
        Select Case ctlParent.GetType.Name.ToUpper
            Case "BADGERPANEL"
                Dim oBadgerP As BadgerSettings
                ' The panel's own settings are read once and reused for the children below. The
                ' panel itself reaches the list only through one of its children.
                oBadgerP = UpdateControlList(ctlParent, "Panel")
                Dim intRegister As Integer = oBadgerP.Register
                Dim strControl As String = oBadgerP.ControlType
                Dim bytSBit As Byte = oBadgerP.StartingBit
                Dim bytNBits As Byte = oBadgerP.NumOfBits
                Dim intRegType As BadgerRegisterType.BadgerRegisterTypes = oBadgerP.RegType
                ' The panel's Visible follows its own HiddenInGUI flag and part family list; each
                ' child below is set from its own flags, not the panel's.
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                For Each ctlBadger As Control In ctlParent.Controls
                    Select Case ctlBadger.GetType.Name.ToUpper
                        Case "BadgerCheckBox".ToUpper
                            ' Each check box inside a panel carries its own register bits. The
                            ' other child types stand for the panel's field instead.
                            bs = UpdateControlList(ctlBadger, "CheckBox")
                            lstBadgerSettings.Add(bs)
                            ctlBadger.Visible = BadgerControlVisible(ctlBadger, ctlBadger.GetType.Name)
                        Case "BadgerRadioButton".ToUpper
                            'radio buttons are always mutually exclusive
                            'since GUI is organized with rbs on the left and panel on right
                            'if statement will only result in a True once the first time it is called
                            If Not blnControlAdded Then
                                ' A copy of the panel's field, without PartFamily, added once
                                ' however many radio buttons the panel holds.
                                Dim bsTmp As New BadgerSettings
                                bsTmp.ControlType = strControl
                                bsTmp.NumOfBits = bytNBits
                                bsTmp.Register = intRegister
                                bsTmp.StartingBit = bytSBit
                                bsTmp.RegType = intRegType
                                lstBadgerSettings.Add(bsTmp)
                                blnControlAdded = True
                            End If
                            ctlBadger.Visible = BadgerControlVisible(ctlBadger, ctlBadger.GetType.Name)
                        Case "BadgerTrackBar".ToUpper
                            ' Adds the panel's settings object itself. A panel with two such
                            ' children therefore puts the same instance in the list twice, and
                            ' changing one entry changes both.
                            lstBadgerSettings.Add(oBadgerP)
                            ctlBadger.Visible = BadgerControlVisible(ctlBadger, ctlBadger.GetType.Name)
                        Case "BadgerComboBox".ToUpper
                            lstBadgerSettings.Add(oBadgerP)
                            ctlBadger.Visible = BadgerControlVisible(ctlBadger, ctlBadger.GetType.Name)
                        Case "BadgerDomainUpDown".ToUpper
                            lstBadgerSettings.Add(oBadgerP)
                            ctlBadger.Visible = BadgerControlVisible(ctlBadger, ctlBadger.GetType.Name)
                        ' Other child types are neither added nor have their visibility changed.
                        Case Else

                    End Select
                Next
            Case "BADGERRADIOBUTTON"
                bs = UpdateControlList(ctlParent, "RadioButton")
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                lstBadgerSettings.Add(bs)
            Case "BADGERCHECKBOX"
                bs = UpdateControlList(ctlParent, "CheckBox")
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                lstBadgerSettings.Add(bs)
            Case "BADGERTRACKBAR"
                bs = UpdateControlList(ctlParent, "TrackBar")
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                lstBadgerSettings.Add(bs)
            Case "BADGERCOMBOBOX"
                bs = UpdateControlList(ctlParent, "ComboBox")
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                lstBadgerSettings.Add(bs)
            Case "BADGERDOMAINUPDOWN"
                bs = UpdateControlList(ctlParent, "DomainUpDown")
                ctlParent.Visible = BadgerControlVisible(ctlParent, ctlParent.GetType.Name)
                lstBadgerSettings.Add(bs)
                Return lstBadgerSettings
            Case Else
                Return lstBadgerSettings
        End Select
        Return lstBadgerSettings
    End Function

    ''' <summary>Very first function to look for more badger contols to add</summary>
    Private Function GetBadgerSettingsFromControls(ByVal _frm As Form) As List(Of BadgerSettings)
        Dim lstBadgerSettings As New List(Of BadgerSettings)
        Dim lstTmpBS As List(Of BadgerSettings)
        ' Only TabControls placed directly on the form are searched here. Badger controls outside
        ' them can only be collected by GetBadgerStatusSettingsFromControls.
        For Each oControl As Control In _frm.Controls
            Select Case oControl.GetType.Name.ToUpper
                Case "TabControl".ToUpper() 'parent tab
                    For Each ctrl As TabPage In CType(oControl, TabControl).TabPages
                        For Each ctlChildLv1 As Control In ctrl.Controls 'we get exactly the set of badger contols here
                            ' At each level, a control whose type name starts with BADGER is
                            ' handed over whole, so nothing below it is searched here beyond what
                            ' GetBadgerSettingsFromParent reads. Other controls are opened as
                            ' containers, at most four levels below the tab page.
                            If ctlChildLv1.GetType.Name.ToUpper.StartsWith("BADGER") Then
                                lstTmpBS = GetBadgerSettingsFromParent(ctlChildLv1)
                                For Each bs As BadgerSettings In lstTmpBS
                                    lstBadgerSettings.Add(bs)
                                Next
                            Else
                                For Each ctlChildLv2 As Control In ctlChildLv1.Controls
                                    If ctlChildLv2.GetType.Name.ToUpper.StartsWith("BADGER") Then
                                        lstTmpBS = GetBadgerSettingsFromParent(ctlChildLv2)
                                        For Each bs As BadgerSettings In lstTmpBS
                                            lstBadgerSettings.Add(bs)
                                        Next
                                    Else
                                        For Each ctlChildLv3 As Control In ctlChildLv2.Controls
                                            If ctlChildLv3.GetType.Name.ToUpper.StartsWith("BADGER") Then
                                                lstTmpBS = GetBadgerSettingsFromParent(ctlChildLv3)
                                                For Each bs As BadgerSettings In lstTmpBS
                                                    lstBadgerSettings.Add(bs)
                                                Next
                                            Else
                                                For Each ctlChildLv4 As Control In ctlChildLv3.Controls
                                                    If ctlChildLv4.GetType.Name.ToUpper.StartsWith("BADGER") Then
                                                        lstTmpBS = GetBadgerSettingsFromParent(ctlChildLv4)
                                                        For Each bs As BadgerSettings In lstTmpBS
                                                            lstBadgerSettings.Add(bs)
                                                        Next
                                                    Else
                                                        'this is as low as we go, no more containers to process
                                                    End If
                                                Next
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                        Next
                    Next
                Case Else
            End Select
        Next
        Return lstBadgerSettings
    End Function

    ''' <summary>
    ''' Collects status fields and grpCommand fields. Status fields come from
    ''' GetBadgerStatusControls, which recurses without a depth limit, but only inside the tab pages
    ''' and group boxes named below; fields elsewhere on the form are not collected here.
    ''' </summary>
    Private Function GetBadgerStatusSettingsFromControls(ByVal _frm As Form) As List(Of BadgerSettings)
        'possible loss of data from format change 'strings'
        'be sure to add default to Tag property for these
        Dim lstBadgerSettings As New List(Of BadgerSettings)
        Dim lstTmpBS As List(Of BadgerSettings)
        Dim lstStatusBS As List(Of BadgerSettings)
        For Each oControl As Control In _frm.Controls
            Select Case oControl.GetType.Name.ToUpper
                Case "TabControl".ToUpper() 'parent tab
                    For Each ctrl As TabPage In CType(oControl, TabControl).TabPages
                        Select Case ctrl.Name
                            ' These tab pages are scanned in full, at every depth.
                            Case "tabStatus", "tabInterrupts", "tabADCOperation" : _
                                lstStatusBS = GetBadgerStatusControls(ctrl)
                                For Each bs As BadgerSettings In lstStatusBS
                                    lstBadgerSettings.Add(bs)
                                Next
                            Case "tabPagePeripherals"
                                For Each ctlChildLv1 As Control In ctrl.Controls 'we get exactly the set of badger contols here
                                    'potential problem with this loop in case packages are out of sync in future.(Row_PresentINT = ctlChildLv1.Controls.Item(0).Controls.Item(0).Controls.Item(37))
                                    If ctlChildLv1.Name = "tabPeripherals" Then
                                        For Each ctlTabPage As TabPage In CType(ctlChildLv1, TabControl).TabPages
                                            Select Case ctlTabPage.Name
                                                Case "tabPagePeripheralStatus" : _
                                                    lstBadgerSettings.AddRange(GetBadgerStatusControls(ctlTabPage))
                                                ' On the ADC pages only the grpStatusNoTab group
                                                ' boxes count; other controls on those pages are
                                                ' skipped.
                                                Case "tpADCUSR", "tpADCMDM"
                                                    For Each ctl As Control In ctlTabPage.Controls
                                                        Select Case ctl.Name
                                                            Case "grpStatusNoTab", "grpStatusNoTab1", "grpStatusNoTab2", "grpStatusNoTab3"
                                                                lstStatusBS = GetBadgerStatusControls(ctl)
                                                                For Each bs As BadgerSettings In lstStatusBS
                                                                    lstBadgerSettings.Add(bs)
                                                                Next
                                                            Case Else
                                                                'do nothing
                                                        End Select
                                                    Next
                                            End Select
                                        Next
                                    End If
                                Next
                            Case Else
                                ' On any other tab page, only grpStatusNoTab group boxes placed
                                ' directly on the page are scanned.
                                For Each ctl As Control In ctrl.Controls 'we get exactly the set of badger contols here
                                    Select Case ctl.Name
                                        Case "grpStatusNoTab", "grpStatusNoTab1", "grpStatusNoTab2", "grpStatusNoTab3" : _
                                            lstStatusBS = GetBadgerStatusControls(ctl)
                                            For Each bs As BadgerSettings In lstStatusBS
                                                lstBadgerSettings.Add(bs)
                                            Next
                                        Case Else
                                            'do nothing
                                    End Select

                                Next
                        End Select
                    Next
                ' Group boxes with the same names placed directly on the form are scanned as well.
                Case "GroupBox".ToUpper
                    Select Case oControl.Name
                        Case "grpStatusNoTab", "grpStatusNoTab1", "grpStatusNoTab2", "grpStatusNoTab3" : _
                            lstStatusBS = GetBadgerStatusControls(oControl)
                            For Each bs As BadgerSettings In lstStatusBS
                                lstBadgerSettings.Add(bs)
                            Next
                        Case Else
                            'do nothing
                    End Select

                Case Else
            End Select
        Next
        ' A second pass over the form reads grpCommand. Its fields go through
        ' GetBadgerSettingsFromParent, so they keep their own register type and also have their
        ' visibility set, unlike the status fields.
        For Each oControl As Control In _frm.Controls
            Select Case oControl.Name.ToUpper
                Case "grpCommand".ToUpper
                    For Each ctrl As Control In oControl.Controls
                        If ctrl.GetType.Name.ToUpper.StartsWith("BADGER") Then
                            lstTmpBS = GetBadgerSettingsFromParent(ctrl)
                            For Each bs As BadgerSettings In lstTmpBS
                                lstBadgerSettings.Add(bs)
                            Next
                        Else
                            ' Searches one level below a non-Badger child of grpCommand, and no
                            ' deeper.
                            For Each ctrlChild As Object In ctrl.Controls
                                If ctrlChild.GetType.Name.ToUpper.StartsWith("BADGER") Then
                                    lstTmpBS = GetBadgerSettingsFromParent(CType(ctrlChild, Control))
                                    For Each bs As BadgerSettings In lstTmpBS
                                        lstBadgerSettings.Add(bs)
                                    Next
                                End If
                            Next
                        End If
                    Next
                Case Else
            End Select
        Next
        Return lstBadgerSettings
    End Function

    ''' <summary>Function to scan through a control and search for status related shapes inside badger containers.</summary>
    Private Function GetBadgerStatusControls(ByVal ctlParent As Control) As List(Of BadgerSettings)
        Dim lstBadgerSettings As New List(Of BadgerSettings)
        Dim oObj As Object
        For Each ctlBadger As Control In ctlParent.Controls
            ' Only controls whose type name starts with SHAPE or BADGER are read. Every control
            ' with children is still recursed into below, so matching controls nested at any depth
            ' under ctlParent are found.
            If ctlBadger.GetType.Name.ToUpper.StartsWith("SHAPE".ToUpper) _
                    Or ctlBadger.GetType.Name.ToUpper.StartsWith("badger".ToUpper) Then
                'we may need to add more types of fields
                If TypeOf ctlBadger Is ShapeContainer Then
                    ' Only the first shape of a ShapeContainer is read, and it must be a
                    ' BadgerOvalShape; any further shapes in the same container are not collected.
                    oObj = CType(ctlBadger, ShapeContainer).Shapes(0)
                    Dim oBadge As New BadgerSettings
                    Dim oStatusShape As BadgerOvalShape = CType(oObj, BadgerOvalShape)
                    ' Fields whose part family list lacks SMB1380 are left out. HiddenInGUI is not
                    ' consulted for status fields.
                    If SearchPartFamily(oStatusShape.PartFamilyList) Then
                        oBadge.NumOfBits = oStatusShape.NumOfBits
                        oBadge.PartFamily = oStatusShape.PartFamilyList
                        oBadge.Register = oStatusShape.Register
                        oBadge.StartingBit = oStatusShape.StartingBit
                        ' The register type is set to STATUS whatever the control itself declares.
                        oBadge.RegType = BadgerRegisterType.BadgerRegisterTypes.STATUS
                        lstBadgerSettings.Add(oBadge) 'add back
                    End If
                    oStatusShape = Nothing
                ElseIf TypeOf ctlBadger Is BadgerStatusLabel Then
                    Dim oBadge As New BadgerSettings
                    Dim oStatusLbl As BadgerStatusLabel = CType(ctlBadger, BadgerStatusLabel)
                    If SearchPartFamily(oStatusLbl.PartFamilyList) Then
                        oBadge.NumOfBits = oStatusLbl.NumOfBits
                        oBadge.PartFamily = oStatusLbl.PartFamilyList
                        oBadge.Register = oStatusLbl.Register
                        oBadge.StartingBit = oStatusLbl.StartingBit
                        oBadge.RegType = BadgerRegisterType.BadgerRegisterTypes.STATUS
                        lstBadgerSettings.Add(oBadge) 'add back
                    End If
                    oStatusLbl = Nothing
                ElseIf TypeOf ctlBadger Is BadgerDomainUpDown Then 'strangley enough a Domain Up Down is a Status :/
                    Dim oBadge As New BadgerSettings
                    Dim oStatusDud As BadgerDomainUpDown = CType(ctlBadger, BadgerDomainUpDown)
                    If SearchPartFamily(oStatusDud.PartFamilyList) Then
                        oBadge.NumOfBits = oStatusDud.NumOfBits
                        oBadge.PartFamily = oStatusDud.PartFamilyList
                        oBadge.Register = oStatusDud.Register
                        oBadge.StartingBit = oStatusDud.StartingBit
                        oBadge.RegType = BadgerRegisterType.BadgerRegisterTypes.STATUS
                        lstBadgerSettings.Add(oBadge) 'add back
                    End If
                    oStatusDud = Nothing
                Else
                    'controls not utilized for status displays
                End If
            End If
            ' Recursion runs for matched and unmatched controls alike, so a field nested inside
            ' another field's control is collected too.
            If ctlBadger.HasChildren Then
                lstBadgerSettings.AddRange(GetBadgerStatusControls(ctlBadger))
            End If
        Next
        Return lstBadgerSettings
    End Function

    ''' <summary>
    ''' Returns the first status control found for the register field. Only pages named tabStatus,
    ''' tabStatusFG or tabInterrupts in TabControls placed directly on the form are searched. This
    ''' set differs from the pages read by GetBadgerStatusSettingsFromControls: tabStatusFG is
    ''' searched here and tabADCOperation is not.
    ''' </summary>
    Public Function GetStatusControlFromRegBit(ByVal _frm As Form, ByVal intReg As Integer, ByVal bytSBit As Byte, ByVal bytNumBits As Byte) As Control
        For Each oControl As Control In _frm.Controls
            Select Case oControl.GetType.Name.ToUpper
                Case "TabControl".ToUpper() 'parent tab
                    For Each ctrl As TabPage In CType(oControl, TabControl).TabPages
                        Select Case ctrl.Name
                            Case "tabStatus", "tabStatusFG", "tabInterrupts" : _
                                For Each ctlChildLv1 As Control In ctrl.Controls
                                    ' Each top-level child is searched depth first through
                                    ' GetChildControlStatus, and the first hit ends the search.
                                    Dim ctlStatus As Control = GetChildControlStatus(ctlChildLv1, intReg, bytSBit, bytNumBits)
                                    If ctlStatus Is Nothing Then
                                        'do nothing
                                    Else
                                        Return ctlStatus
                                    End If
                                Next
                        End Select
                    Next
            End Select
        Next
        Return Nothing
    End Function

    ''' <summary>Function returns the badger control from the given register bit information that is passed in.</summary>
    Public Function GetCommandControlFromRegBit(ByVal mainCtl As System.Windows.Forms.Control, ByVal intReg As Integer, ByVal bytSBit As Byte, ByVal bytNumBits As Byte) As Control
        ' Searches depth first, children before the control itself, so a matching control nested
        ' inside a matching container is returned instead of the container. The whole tree under
        ' mainCtl is searched, not only grpCommand.
        For Each ctrl As Control In mainCtl.Controls
            If ctrl.HasChildren Then
                Dim badger As Control = GetCommandControlFromRegBit(ctrl, intReg, bytSBit, bytNumBits)
                If badger Is Nothing Then
                    'do nothing
                Else
                    Return badger
                End If
            End If
            ' Register type CONTROL is required, except for BadgerDomainUpDown, which
            ' ScanBadgerContainer matches on register and bits alone.
            Dim ctlStatus As Control = ScanBadgerContainer(ctrl, intReg, bytSBit, bytNumBits, BadgerRegisterType.BadgerRegisterTypes.CONTROL)
            If ctlStatus Is Nothing Then
                'do nothing
            Else
                Return ctlStatus
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks children before the control itself. It only matches ShapeContainers,
    ''' BadgerStatusLabels and BadgerDomainUpDowns, always with register type STATUS, so a
    ''' BadgerPanel or BadgerCheckBox with the same bits is never returned.
    ''' </summary>
    Private Function GetChildControlStatus(ByVal ctlChild As Control, ByVal intReg As Integer, ByVal bytSBit As Byte, ByVal bytNumBits As Byte) As Control
        If ctlChild.HasChildren Then
            For Each ctl As Control In ctlChild.Controls()
                Dim ctlStatus As Control = GetChildControlStatus(ctl, intReg, bytSBit, bytNumBits)
                If ctlStatus Is Nothing Then
                    'do nothing
                Else
                    Return ctlStatus
                End If
            Next
        End If

        If ctlChild.GetType.Name.ToUpper.StartsWith("SHAPE".ToUpper) _
                Or ctlChild.GetType.Name.ToUpper.StartsWith("badger".ToUpper) Then
            If TypeOf ctlChild Is ShapeContainer Then
                Dim ctlStatus As Control = ScanBadgerContainer(ctlChild, intReg, bytSBit, bytNumBits, BadgerRegisterType.BadgerRegisterTypes.STATUS)
                If ctlStatus Is Nothing Then
                    'do nothing
                Else
                    Return ctlStatus
                End If
            ElseIf TypeOf ctlChild Is BadgerStatusLabel Then
                Dim ctlStatus As Control = ScanBadgerContainer(ctlChild, intReg, bytSBit, bytNumBits, BadgerRegisterType.BadgerRegisterTypes.STATUS)
                If ctlStatus Is Nothing Then
                    'do nothing
                Else
                    Return ctlStatus
                End If
            ElseIf TypeOf ctlChild Is BadgerDomainUpDown Then 'status items - registers must be duplicated per the spec
                Dim ctlStatus As Control = ScanBadgerContainer(ctlChild, intReg, bytSBit, bytNumBits, BadgerRegisterType.BadgerRegisterTypes.STATUS)
                If ctlStatus Is Nothing Then
                    'do nothing
                Else
                    Return ctlStatus
                End If
            Else
                'controls not utilized for status displays
            End If
        End If
        Return Nothing
    End Function

#Region " Loading Badger Settings In GUI"
    'possible loss of data from format change, strings should be in the Tag property

    ''' <summary>Returns a control object based on the name of the control</summary>
    ''' <param name="tMain">Tab Control containing badger controls</param>
    ''' <param name="intReg">decimal value of the register</param>
    ''' <param name="bytSBit">Starting bit within the register. zero based val</param>
    ''' <param name="bytNumBits">the number of bits for the field</param>
    ''' <returns>Badger Control found and load it with values</returns>
    ''' <remarks>Loading via Control Name is more robust. BadgerSettings does not know which registers should be duplicated to other tabs. Since this will change depending on church and part family.</remarks>
    Public Function GetControlFromRegBit(ByVal tMain As TabControl, ByVal intReg As Integer, ByVal bytSBit As Byte, ByVal bytNumBits As Byte, ByVal myRegType As BadgerRegisterType.BadgerRegisterTypes) As Control
        ' Searches every tab page of tMain in order and returns the first match, so when a field
        ' is duplicated on several tabs the earliest copy wins.
        For Each ctrl As TabPage In tMain.TabPages
            For Each ctlChildLv1 As Control In ctrl.Controls
                'we have a group of container controls. Controls can be duplicates(5 p->n etc),(5a-6a)
                If ctlChildLv1.GetType.Name.ToUpper.StartsWith("BADGER") Then
                    ' A Badger control is checked itself first. If a BadgerPanel does not match,
                    ' only its direct children are checked, not deeper ones.
                    Dim ctlBadger As Control = ScanBadgerContainer(ctlChildLv1, intReg, bytSBit, bytNumBits, myRegType)
                    If ctlBadger Is Nothing Then
                        If ctlChildLv1.GetType.Name.ToUpper = "BadgerPanel".ToUpper Then
                            For Each ctl As Control In ctlChildLv1.Controls
                                Dim ctlChild As Control = ScanBadgerContainer(ctl, intReg, bytSBit, bytNumBits, myRegType)
                                If ctlChild Is Nothing Then
                                    'do nothing
                                Else
                                    Return ctlChild
                                End If
                            Next
                        End If
                    Else
                        Return ctlBadger
                    End If
                Else
                    'we have sub panels to traverse for more BADGER objects
                    Select Case ctlChildLv1.GetType.Name.ToUpper
                        ' Only these container types are opened. A non-Badger control of any other
                        ' type is skipped, along with everything inside it.
                        Case "Panel".ToUpper, "GroupBox".ToUpper, _
                             "TableLayoutPanel".ToUpper, "TabControl".ToUpper
                            Dim ctlBadger As Control = ScanContainerRecursive(ctlChildLv1, intReg, bytSBit, bytNumBits, myRegType)
                            If ctlBadger Is Nothing Then
                                'do nothing
                            Else
                                Return ctlBadger
                            End If
                    End Select
                End If
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks each control before its children, the reverse of GetCommandControlFromRegBit, so a
    ''' matching container is returned ahead of a matching control inside it. Recursion reaches
    ''' every depth.
    ''' </summary>
    Private Function ScanContainerRecursive(ByVal ctrl As Control, ByVal intReg As Integer, ByVal bytSBit As Byte, ByVal bytNumBits As Byte, ByVal myRegType As BadgerRegisterType.BadgerRegisterTypes) As Control
        For Each ctl As Control In ctrl.Controls()
            Dim ctlBadger As Control = ScanBadgerContainer(ctl, intReg, bytSBit, bytNumBits, myRegType)
            If ctlBadger Is Nothing Then
                If ctl.HasChildren Then
                    Dim ctlContainer As Control = ScanContainerRecursive(ctl, intReg, bytSBit, bytNumBits, myRegType)
                    If ctlContainer Is Nothing Then
                        'do nothing
                    Else
                        Return ctlContainer
                    End If
                End If
            Else
                Return ctlBadger
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>Scan back Badger containers. Most importantly BadgerPanels.</summary>
    Private Function ScanBadgerContainer(ByVal ctlBadger As Control, ByVal intReg1 As Integer, ByVal bytSBit1 As Byte, ByVal bytNumBits1 As Byte, ByVal myRegType As BadgerRegisterType.BadgerRegisterTypes) As Control
        ' Matches on the exact runtime type name, so a derived class with another name is not
        ' recognised. BadgerRadioButton and BadgerTrackBar have no case here and are never
        ' returned. Register, starting bit, width and register type must all be equal.
        Select Case ctlBadger.GetType.Name.ToUpper
            Case "BadgerPanel".ToUpper
                Dim bp As BadgerPanel = CType(ctlBadger, BadgerPanel)
                With bp
                    If .Register = intReg1 And .StartingBit = bytSBit1 _
                       And .NumOfBits = bytNumBits1 And .RegisterType = myRegType Then
                        Return bp
                    End If
                End With
            Case "BadgerCheckBox".ToUpper
                Dim bcb As BadgerCheckBox = CType(ctlBadger, BadgerCheckBox)
                With bcb
                    If .Register = intReg1 And .StartingBit = bytSBit1 _
                       And .NumOfBits = bytNumBits1 And .RegisterType = myRegType Then
                        Return bcb
                    End If
                End With
            Case "BadgerComboBox".ToUpper
                Dim bcb As BadgerComboBox = CType(ctlBadger, BadgerComboBox)
                With bcb
                    If .Register = intReg1 And .StartingBit = bytSBit1 _
                        And .NumOfBits = bytNumBits1 And .RegisterType = myRegType Then
                        Return bcb
                    End If
                End With
            Case "ShapeContainer".ToUpper
                Dim bss As ShapeContainer = CType(ctlBadger, ShapeContainer)
                ' Only the first shape is checked, so the container must hold at least one shape.
                ' The ShapeContainer, not the shape, is returned, so callers always get a Control.
                If bss.Shapes(0).GetType.Name = "BadgerOvalShape" Then
                    Dim bos As BadgerOvalShape = CType(bss.Shapes(0), BadgerOvalShape)
                    With bos
                        If .Register = intReg1 And .StartingBit = bytSBit1 _
                            And .NumOfBits = bytNumBits1 And .RegisterType = myRegType Then
                            Return bss
                        End If
                    End With
                End If
            Case "BadgerStatusLabel".ToUpper
                Dim bssl As BadgerStatusLabel = CType(ctlBadger, BadgerStatusLabel)
                With bssl
                    If .Register = intReg1 And .StartingBit = bytSBit1 _
                        And .NumOfBits = bytNumBits1 And .RegisterType = myRegType Then
                        Return bssl
                    End If
                End With
            ' Register type is not compared here, so a BadgerDomainUpDown matches a STATUS search
            ' and a CONTROL search alike when its register and bits agree.
            Case "BadgerDomainUpDown".ToUpper
                Dim bdud As BadgerDomainUpDown = CType(ctlBadger, BadgerDomainUpDown)
                With bdud
                    If .Register = intReg1 And .StartingBit = bytSBit1 _
                        And .NumOfBits = bytNumBits1 Then
                        Return bdud
                    End If
                End With
            Case Else
                'do nothing
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies register, register type, width, starting bit and part family list from the control,
    ''' casting it to the class named by strType. strType must match the control's real class or the
    ''' cast fails. An unrecognised strType yields a setting with only ControlType set and every
    ''' other field at its default.
    ''' </summary>
    Private Function UpdateControlList(ByVal ctrl As Control, ByVal strType As String) As BadgerSettings
        Dim bs As New BadgerSettings
        bs.ControlType = strType
        Select Case bs.ControlType
            Case "Panel"
                bs.Register = CType(ctrl, BadgerPanel).Register
                bs.RegType = CType(ctrl, BadgerPanel).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerPanel).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerPanel).StartingBit
                bs.PartFamily = CType(ctrl, BadgerPanel).PartFamilyList
            Case "RadioButton"
                bs.Register = CType(ctrl, BadgerRadioButton).Register
                bs.RegType = CType(ctrl, BadgerRadioButton).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerRadioButton).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerRadioButton).StartingBit
                bs.PartFamily = CType(ctrl, BadgerRadioButton).PartFamilyList
            Case "CheckBox"
                bs.Register = CType(ctrl, BadgerCheckBox).Register
                bs.RegType = CType(ctrl, BadgerCheckBox).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerCheckBox).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerCheckBox).StartingBit
                bs.PartFamily = CType(ctrl, BadgerCheckBox).PartFamilyList
            Case "TrackBar"
                bs.Register = CType(ctrl, BadgerTrackBar).Register
                bs.RegType = CType(ctrl, BadgerTrackBar).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerTrackBar).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerTrackBar).StartingBit
                bs.PartFamily = CType(ctrl, BadgerTrackBar).PartFamilyList
            Case "ComboBox"
                bs.Register = CType(ctrl, BadgerComboBox).Register
                bs.RegType = CType(ctrl, BadgerComboBox).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerComboBox).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerComboBox).StartingBit
                bs.PartFamily = CType(ctrl, BadgerComboBox).PartFamilyList
            Case "DomainUpDown"
                bs.Register = CType(ctrl, BadgerDomainUpDown).Register
                bs.RegType = CType(ctrl, BadgerDomainUpDown).RegisterType
                bs.NumOfBits = CType(ctrl, BadgerDomainUpDown).NumOfBits
                bs.StartingBit = CType(ctrl, BadgerDomainUpDown).StartingBit
                bs.PartFamily = CType(ctrl, BadgerDomainUpDown).PartFamilyList
        End Select
        Return bs
    End Function
#End Region

    Public Function ValidateFactorySettings() As String
        Dim strError As String = ""
        Dim lstBS As List(Of BadgerSettings)
        lstBS = BadgerSettingsListRegisterByType(BadgerRegisterType.BadgerRegisterTypes.CONTROL)
        Return strError
    End Function
End Class
