' Refreshes the dongle and SMB1380 status labels on the main form and on any open charger, REVID
' and ADC forms. UpdateDongleStatus is the entry point. When both of its flags are true, it first
' probes the part through PartConnected, which sets gstrRevId, gstrCSIRNum and the shared
' _PartConnected flag. USBOnlineStatus then captures the dongle version text and passes each
' form's labels to UpdateOnlineStatus. Otherwise USBOfflineStatus marks every reachable form as
' disconnected.
Imports SMB1380GUI.clsProjectGlobals

Public Class clsUIUpdatesMain
    ''' <summary>
    ''' Tooltip text for the dongle label, captured in USBOnlineStatus just before the labels are
    ''' drawn.
    ''' </summary>
    Dim _DongleVersionInfo As String
    ''' <summary>
    ''' Result of the last PartConnected probe. UpdateOnlineStatus reads it to choose found or
    ''' not-found styling, and the offline path leaves it unchanged.
    ''' </summary>
    Dim _PartConnected As Boolean

    Public Sub UpdateDongleStatus(ByVal blnStatus As Boolean, _
                                  ByVal blnDongleConnected As Boolean, _
                                  ByVal blnPartRevMismatchMsgBox As Boolean)

        If blnStatus And blnDongleConnected Then
            ' The probe runs first so that _PartConnected and the revision globals are current
            ' before UpdatePartRevision and the label updates run.
            _PartConnected = PartConnected(blnPartRevMismatchMsgBox)
            With Controller
                .UpdatePartRevision()
            End With
            USBOnlineStatus()
        Else
            USBOfflineStatus()
        End If

    End Sub

    ''' <summary>
    ''' Reads the six-byte part revision and the two-byte CSIR register. The part counts as present
    ''' only when revision bytes 4 and 5 equal 81 and 23.
    ''' </summary>
    Private Function PartConnected(ByVal blnShowPartRevMismatchMessage) As Boolean

        Dim bytPartRev(5) As Byte
        Dim bytCSIR(1) As Byte

        With Controller
            bytPartRev = Controller.ReadPartRevision()

            bytCSIR = Controller.ReadCSIRFromPart()

            If bytPartRev(4) = 81 AndAlso bytPartRev(5) = 23 Then
                ' Builds the revision text from byte 3, a dot, and byte 2 padded to two digits, so
                ' bytes 3 = 2 and 2 = 5 give "2.05".
                gstrRevId = bytPartRev(3).ToString & "." & bytPartRev(2).ToString.PadLeft(2, "0")
                Controller.GetSiliconRevFromRevId(bytPartRev(3), bytPartRev(2))
                gstrCSIRNum = Controller.GetCSIRNameFromReg(bytCSIR(0), bytCSIR(1), "SMB1380")
                gstrCSIRNum = gstrCSIRNum.Replace("CSIR_SMB1380_", "")

                ' A major revision below 2 only warns, and only when the caller asks for the
                ' message; the part is still reported as connected.
                If bytPartRev(3) < 2 Then
                    If blnShowPartRevMismatchMessage = True Then
                        MsgBox("This version of the SMB1380 is not supported." & vbCrLf & _
                               "This GUI only supports version 2.0 and up.", MsgBoxStyle.Critical)
                    End If
                End If

                Return True
            Else
                ' When the bytes do not match, the silicon revision lookup is reset with zeros and
                ' the CSIR text falls back to the bare prefix.
                .GetSiliconRevFromRevId(0, 0)
                gstrCSIRNum = "CSIR: "
                Return False
            End If
        End With
    End Function

    Private Sub USBOnlineStatus()

        _DongleVersionInfo = clsDongleInterface.GetDongleInterface.DongleVersionInfo

        With frmMain
            UpdateOnlineStatus(.lblDongleStatus, .imlMain.Images(1), .lblPartStatus, .imlMain.Images(2), _
                                     .lblPartRevision, .lblCSIR)
        End With

        Dim frmCharger1 As frmCharger
        ' Each secondary form is updated only when GetFormInstance returns an instance. The
        ' charger form passes no part revision label, so that optional argument is left empty.
        frmCharger1 = Controller.GetFormInstance("frmCharger", False)

        If Not IsNothing(frmCharger1) Then
            With frmCharger1
                UpdateOnlineStatus(.lblDongleStatus, .imlMain.Images(1), .lblPartStatus, .imlMain.Images(2), , .lblCSIR)
            End With
        End If

        Dim frmREVIDInst As frmREVID
        frmREVIDInst = Controller.GetFormInstance("frmREVID", False)

        If Not IsNothing(frmREVIDInst) Then
            With frmREVIDInst
                UpdateOnlineStatus(.lblDongleStatus, .imlMain.Images(1), .lblPartStatus, .imlMain.Images(2))
            End With
        End If

        Dim frmADC As frmADC
        frmADC = Controller.GetFormInstance("frmADC", False)

        If Not IsNothing(frmADC) Then
            With frmADC
                UpdateOnlineStatus(.lblDongleStatus, .imlMain.Images(1), .lblPartStatus, .imlMain.Images(2))
            End With
        End If

    End Sub

    Private Sub UpdateOnlineStatus(ByVal lblDongleStatus As ToolStripStatusLabel, ByVal img As Image, _
                                   ByVal lblPartStatus As ToolStripStatusLabel, ByVal img2 As Image, _
                                   Optional ByVal lblPartRev As ToolStripStatusLabel = Nothing, _
                                   Optional ByVal lblCSIRNum As ToolStripStatusLabel = Nothing)

        With lblDongleStatus
            .ForeColor = Color.Green
            ' The dongle label text follows the global I2C type, and any other type gets the
            ' generic connected text.
            Select Case gI2CType
                Case I2CType.TF1P5
                    .Text = "TF Phase 1.5"
                Case I2CType.TF3P0
                    .Text = "TF Phase 3.0"
                Case Else
                    .Text = "Dongle Status: Connected"
            End Select
            .Image = img
            .ToolTipText = _DongleVersionInfo
        End With

        If _PartConnected Then
            lblPartStatus.ForeColor = Color.Green
            lblPartStatus.Text = "SMB1380 Found"
            lblPartStatus.Image = img

            If Not IsNothing(lblPartRev) Then
                lblPartRev.Visible = True
                lblPartRev.Text = "Part Rev: " & gstrRevId
            End If

            If Not IsNothing(lblCSIRNum) Then
                lblCSIRNum.Visible = True
                lblCSIRNum.Text = gstrCSIRNum
            End If
        Else
            lblPartStatus.ForeColor = Color.Red
            lblPartStatus.Text = "SMB1380 Not Found"
            lblPartStatus.Image = img2

            ' Optional labels are hidden rather than cleared, so their last text stays until the
            ' next connected update.
            If Not IsNothing(lblPartRev) Then
                lblPartRev.Visible = False
            End If

            If Not IsNothing(lblCSIRNum) Then
                lblCSIRNum.Visible = False
            End If
        End If

    End Sub

    Private Sub USBOfflineStatus()

        With frmMain
            ' Every form gets image 2 for both labels, which is the same image the online path
            ' uses for a part that is not found.
            UpdateOfflineStatus(.lblDongleStatus, .imlMain.Images(2), .lblPartStatus, _
                                     .lblPartRevision, .lblCSIR)
        End With

        Dim frmCharger1 As frmCharger
        frmCharger1 = Controller.GetFormInstance("frmCharger", False)

        If Not IsNothing(frmCharger1) Then
            With frmCharger1
                ' The CSIR label goes into the lblPartRev slot. UpdateOfflineStatus only hides the
                ' two optional labels, so the slot makes no difference here.
                UpdateOfflineStatus(.lblDongleStatus, .imlMain.Images(2), .lblPartStatus, .lblCSIR)
            End With
        End If

        Dim frmREVIDInst As frmREVID
        frmREVIDInst = Controller.GetFormInstance("frmREVID", False)

        If Not IsNothing(frmREVIDInst) Then
            With frmREVIDInst
                UpdateOfflineStatus(.lblDongleStatus, .imlMain.Images(2), .lblPartStatus)
            End With
        End If

        Dim frmADC As frmADC
        frmADC = Controller.GetFormInstance("frmADC", False)

        If Not IsNothing(frmADC) Then
            With frmADC
                UpdateOfflineStatus(.lblDongleStatus, .imlMain.Images(2), .lblPartStatus)
            End With
        End If


    End Sub

    Private Sub UpdateOfflineStatus(ByVal lblDongleStatus As ToolStripStatusLabel, ByVal img As Image, _
                                    ByVal lblPartStatus As ToolStripStatusLabel, _
                                    Optional ByVal lblPartRev As ToolStripStatusLabel = Nothing, _
                                    Optional ByVal lblCSIRNum As ToolStripStatusLabel = Nothing)

        With lblDongleStatus
            .ForeColor = Color.Red
            .Text = "Dongle Status: Disconnected"
            .Image = img
        End With

        With lblPartStatus
            .ForeColor = Color.Red
            .Text = "SMB1380 Not Found"
            .Image = img
        End With

        If Not IsNothing(lblPartRev) Then
            lblPartRev.Visible = False
        End If

        If Not IsNothing(lblCSIRNum) Then
            lblCSIRNum.Visible = False
        End If

    End Sub
End Class
