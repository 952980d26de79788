''' <summary>
''' Moves REVID register values between the chip, over oI2C, and the shared list held by the
''' clsRegisterUpdatesREVID singleton, then reflects them on frmREVID; the constructor casts its
''' argument, so it must be given a frmREVID. A read skips VIRTUAL registers, stores the first byte
''' returned for each other register, advances the progress bar, then refreshes controls, shows hex
''' values and scrolls the grid to address 0. A write sends only REV_ID registers whose low address
''' byte is not D0 or D8–DB. Both stop at the first transfer that finds the dongle disconnected, and
''' their Finally blocks refresh the dongle status and restore the cursor.
''' </summary>
Public Class clsReadWriteREVID
    Private objRegUpdatesREVID As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates
    Private _frmREVID As frmREVID
    Private objUIREVID As clsREVIDUI

    ''' <summary>
    ''' Initialize module variables
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal frm As Object)
        _frmREVID = DirectCast(frm, frmREVID)
        objUIREVID = New clsREVIDUI(_frmREVID)
    End Sub

    ''' <summary>
    ''' This reads the entire register map for the module in the GUI
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReadRegistersRevId()
        Dim intAnalogCount As Integer = 0
        Cursor.Current = Cursors.WaitCursor
        ' Any exception ends the read and is reported to the user. The Finally block still
        ' refreshes the dongle status, resets the bar and restores the cursor.
        Try
            Dim lstRegs As List(Of BadgerRegister) = objRegUpdatesREVID.Registers
            _frmREVID.ToolStripProgressBar1.Maximum = lstRegs.Count
            _frmREVID.ToolStripProgressBar1.Visible = True
            For Each breg As BadgerRegister In lstRegs
                Dim bytIn() As Byte
                With breg
                    Select Case .Type
                        Case BadgerRegisterType.BadgerRegisterTypes.VIRTUAL
                        Case Else
                            bytIn = oI2C.ReadI2C(breg)
                            If oI2C.DongleConnected = False Then
                                clsDongleInterface.GetDongleInterface.DongleConnected = False
                                Exit Sub
                            Else
                                clsDongleInterface.GetDongleInterface.DongleConnected = True
                                .RegisterValue = bytIn(0)
                            End If
                    End Select
                End With
                _frmREVID.ToolStripProgressBar1.Value = intAnalogCount
                intAnalogCount += 1
            Next
            ' display final values in the UI
            Controller.UpdateControlsFromRegs(_frmREVID.Name)
            Dim clsUpdateRevIdReg As New clsREVIDUI(_frmREVID)
            clsUpdateRevIdReg.ShowRegValues(objRegUpdatesREVID.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
            Controller.ScrollConfigGridByRegister(_frmREVID.grdRegisters, &H0)
        Catch ex As Exception
            MessageBox.Show("Register read failed: " & ex.Message, "Read Registers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Controller.UpdateDongleStatus()
            _frmREVID.ToolStripProgressBar1.Value = 0
            _frmREVID.ToolStripProgressBar1.Visible = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Public Sub WriteRegistersRevId()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim lstRegs As List(Of BadgerRegister) = objRegUpdatesREVID.Registers
            For Each breg As BadgerRegister In lstRegs
                With breg
                    Select Case .Type
                        Case BadgerRegisterType.BadgerRegisterTypes.REV_ID
                            Select Case .FullAddress And &HFFL
                                Case &HD0, &HD8, &HD9, &HDA, &HDB
                                    Continue For
                                Case Else
                                    oI2C.WriteI2C(breg)
                                    If oI2C.DongleConnected = False Then
                                        clsDongleInterface.GetDongleInterface.DongleConnected = False
                                        Exit Sub
                                    End If
                                    clsDongleInterface.GetDongleInterface.DongleConnected = True
                            End Select
                    End Select
                End With
            Next
        Catch ex As Exception
            MessageBox.Show("Register write failed; the chip may be partly written: " & ex.Message, "Write Registers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Controller.UpdateDongleStatus()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
