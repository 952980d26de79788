Imports SMB1380GUI.BadgerControls

Public Class clsRevIDStartup

#Region "Declarations"

    Private _frmREVID As frmREVID

    ''' <summary>
    ''' Register types the REVID grid lists: status registers are read-only, config registers
    ''' read/write, and the trim registers hold the programmed ID.
    ''' </summary>
    Private Enum BadgerType
        EEPROM = BadgerRegisterType.BadgerRegisterTypes.TRIM
        RESERVED = BadgerRegisterType.BadgerRegisterTypes.RESERVED
        WORD_READONLY = BadgerRegisterType.BadgerRegisterTypes.STATUS
        WORD_READWRITE = BadgerRegisterType.BadgerRegisterTypes.CONFIG
        BYTE_READONLY = BadgerRegisterType.BadgerRegisterTypes.STATUS
        BYTE_READWRITE = BadgerRegisterType.BadgerRegisterTypes.CONFIG
    End Enum

#End Region

#Region "Construction"
    Public Sub New(ByVal frm As Object)
        _frmREVID = CType(frm, frmREVID)
    End Sub

#End Region

#Region "Module Load"
    ''' <summary>
    ''' Load UI stuff
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub OnLoadEvent()

        'Display UI
        With _frmREVID
            Dim clsDisplay As New clsREVIDUI(_frmREVID)

            clsDisplay.DisplayMode(clsProjectGlobals.gblnSambaMode)

            ' The loaded flag is set only after the grid is filled. ReadRegToCtrls exits until
            ' then.
            LoadGrid(_frmREVID.grdRegisters, _frmREVID.cboRegisters)

            'Setup tooltips
            .ToolTip1.Active = CBool(GetSetting(clsProjectGlobals.Controller.GetApplicationProductName(), "UserSettings", "ShowCaptions", True))

            'Cool, form has been loaded, you are ready to receive events
            clsREVIDGlobals.gblnIsModuleFormLoaded = True

        End With
        '----------------------------------------------
    End Sub

    ''' <summary>
    ''' Load Grid
    ''' </summary>
    ''' <param name="grdReg"></param>
    ''' <param name="cboReg"></param>
    ''' <remarks></remarks>
    Private Sub LoadGrid(ByVal grdReg As DataGridView, ByVal cboReg As ComboBox)

        Dim intRow As Integer

        'Initialize grid
        Dim _clsUIhelper As New clsUIHelper
        _clsUIhelper.InitGrid(grdReg)

        'Clear combo
        cboReg.Items.Clear()

        Dim regUpdates As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates()
        Dim lstReg As List(Of BadgerRegister) = regUpdates.Registers

        ' Outside Samba mode a register is listed only if its type matches, it is not a no-doc
        ' register and its low byte passes the filter below. In Samba mode every register is
        ' listed.
        If clsProjectGlobals.gblnSambaMode = False Then
            'Load grid with register listing
            For Each _register As BadgerRegister In lstReg
                Select Case _register.Type
                    ' Type is text, so it is compared with each enum member passed through CStr.
                    ' Any other type is left out of the grid.
                    Case CStr(BadgerType.EEPROM), _
                        CStr(BadgerType.RESERVED), _
                        CStr(BadgerType.WORD_READONLY), _
                        CStr(BadgerType.WORD_READWRITE), _
                        CStr(BadgerType.BYTE_READONLY), _
                        CStr(BadgerType.BYTE_READWRITE)
                        If _register.IsNoDocRegister = True Then
                            Continue For
                        End If

                        'Skip any not accessible registers when not in Samba mode
                        Dim regAddress As Int64 = (_register.FullAddress And &HFF)

                        ' Only the low byte of FullAddress is tested, so addresses that differ
                        ' only above bit 7 are filtered alike. For example, 0x1D0 And &HFF gives
                        ' 0xD0, which is skipped.
                        Select Case regAddress
                            Case 0 To &H5, &HD0, &HD8 To &HDF, &HF0
                                Continue For
                        End Select

                        _clsUIhelper.LoadGridHelper(grdReg, cboReg, intRow, _register)
                        ' intRow counts only the rows actually added, so skipped registers leave
                        ' no gaps in the grid.
                        intRow = intRow + 1
                End Select '_register.Type
            Next
        Else
            For Each _register As BadgerRegister In lstReg
                _clsUIhelper.LoadGridHelper(grdReg, cboReg, intRow, _register)
                intRow = intRow + 1
            Next
        End If
    End Sub

#End Region

End Class
