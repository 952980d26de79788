' Builds a column of interrupt check boxes in a TableLayoutPanel, turns the checked ones into one
' bit mask per register block, and writes those masks over I2C to interrupt registers.
' LoadControls must run first. It tags each check box in column 3 with the block base and bit read
' from the status shape in column 1 of the same row. ClearLatches, EnableIRQs and SelectAll then
' find their check boxes by that same column and row range. ClearLatches and EnableIRQs share one
' mask-building loop and differ only in which offsets they write and in what order, all through
' the shared oI2C object.
Imports Microsoft.VisualBasic.PowerPacks

Public Class clsChargerInterrupts
    ''' <summary>
    ''' Rows 1 through 38 are read and row 0 is never touched. Every row in that range needs a
    ''' status control in column 1 and, after LoadControls, a check box in column 3.
    ''' </summary>
    Private Const IRQ_Count As Integer = 38
    ''' <summary>
    ''' These offsets are ORed into a block base address, for example &amp;H1200 Or 18 gives
    ''' &amp;H1212. EnableIRQs visits them in the order 17, 18, 19, 20, 21, 22.
    ''' </summary>
    Private Const CLEAR_LATCH_OFFSET As Integer = 20
    Private Const SET_TYPE_OFFSET As Integer = 17
    Private Const POLARITY_HIGH As Integer = 18
    Private Const POLARITY_LOW As Integer = 19
    Private Const ENABLE_SET As Integer = 21
    Private Const ENABLE_CLEAR As Integer = 22

    Public Sub LoadControls(ByVal tlpIRQs As TableLayoutPanel)
        Dim newCheckBox As CheckBox

        For i As Integer = 1 To IRQ_Count
            newCheckBox = New CheckBox
            With newCheckBox
                ' Names are zero-based (chkIRQ0 to chkIRQ37) while rows are one-based.
                .Name = "chkIRQ" & CStr(i - 1)
                .Text = ""
                .AutoSize = False
                .Height = 12
                .Width = 12
                .Anchor = AnchorStyles.None
                ' The tag is the only link between a check box and its register bit; both
                ' mask-building loops parse it back.
                .Tag = GetBitFromStatusControl(tlpIRQs, i)
            End With

            ' Column 3 is where every other method looks for the check boxes.
            tlpIRQs.Controls.Add(newCheckBox, 3, i)
        Next i

    End Sub

    ''' <summary>
    ''' Reads the register address and bit of the status shape in column 1 of the given row and
    ''' encodes them as "block,bit".
    ''' </summary>
    Private Function GetBitFromStatusControl(ByVal tlpIRQs1 As TableLayoutPanel, ByVal RowIndex As Integer) As String
        Dim C1 As Control
        Dim SC As ShapeContainer
        Dim BOS As BadgerControls.BadgerOvalShape
        Dim StartingBit As Integer
        Dim Register As Integer

        ' Expects column 1 to hold a control whose first child is a ShapeContainer whose first
        ' shape is a BadgerOvalShape. An empty cell or a different type throws
        ' NullReferenceException or InvalidCastException.
        C1 = tlpIRQs1.GetControlFromPosition(1, RowIndex)
        SC = C1.Controls.Item(0)
        BOS = SC.Shapes.Item(0)
        Register = BOS.Register
        StartingBit = BOS.StartingBit

        ' The low byte is masked off, leaving only the block base. Register &H1213 with
        ' StartingBit 5 gives "1200,5", and a base such as &H0300 is padded to "0300".
        Return Hex(Register And &HFF00).PadLeft(4, "0") & "," & StartingBit.ToString

    End Function

    ''' <summary>
    ''' Builds one mask per block from the checked boxes, then runs three write passes over every
    ''' block at offsets &amp;H14, &amp;H15 and &amp;H16.
    ''' </summary>
    Public Sub ClearLatches(tlp As TableLayoutPanel)
        'For each of the control latch registers, get the status of all the checked checkboxes
        Dim C1 As Control
        Dim i As Integer

        Dim lChgr As Integer = 0
        Dim lOtg As Integer = 0
        Dim lPMIC_V3_2_14 As Integer = 0
        Dim lPMIC_V3_2_15 As Integer = 0
        Dim lPMIC_V3_2_16 As Integer = 0
        Dim lPMIC_V3_2_17 As Integer = 0

        Dim BM As New clsBitManipulation
        For i = 1 To IRQ_Count
            ' Throws if LoadControls has not put a check box here, because C1 would be Nothing.
            C1 = tlp.GetControlFromPosition(3, i)
            Dim strSplit() = C1.Tag.ToString.Split(",")
            Dim lBit As Integer
            Dim lRegister As Integer
            ' The "&h" prefix makes Val parse hex, so "1200" becomes 4608 (&H1200).
            lRegister = Val("&h" & strSplit(0))
            lBit = Val(strSplit(1))

            ' A block not listed here, such as &H1500, falls through, and its check boxes affect
            ' no write.
            Select Case lRegister
                Case &H1000
                    ' The result replaces the mask, so bits from several rows of one block
                    ' accumulate. With nothing checked the mask stays 0, and zeros are still
                    ' written below.
                    If CType(C1, CheckBox).Checked = True Then lChgr = BM.SetValue(lChgr, lBit, 1, 1)
                Case &H1100
                    If CType(C1, CheckBox).Checked = True Then lOtg = BM.SetValue(lOtg, lBit, 1, 1)
                Case &H1200
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_14 = BM.SetValue(lPMIC_V3_2_14, lBit, 1, 1)
                Case &H1300
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_15 = BM.SetValue(lPMIC_V3_2_15, lBit, 1, 1)
                Case &H1400
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_16 = BM.SetValue(lPMIC_V3_2_16, lBit, 1, 1)
                Case &H1600
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_17 = BM.SetValue(lPMIC_V3_2_17, lBit, 1, 1)

            End Select

        Next
        'Pass 1 Clear Latches
        Dim CHGR_Register As New BadgerRegister
        With CHGR_Register
            ' &H14 equals CLEAR_LATCH_OFFSET (20). Each pass writes the charger block, then the
            ' four PMIC blocks, then OTG, and finishes one offset on every block before moving to
            ' the next.
            .FullAddress = &H1014
            .RegisterValue = lChgr
        End With
        oI2C.WriteI2C(CHGR_Register)

        Dim PMIC_V3_2_14_Register As New BadgerRegister
        With PMIC_V3_2_14_Register
            .FullAddress = &H1214
            .RegisterValue = lPMIC_V3_2_14
        End With
        oI2C.WriteI2C(PMIC_V3_2_14_Register)
        Dim PMIC_V3_2_15_Register As New BadgerRegister
        With PMIC_V3_2_15_Register
            .FullAddress = &H1314
            .RegisterValue = lPMIC_V3_2_15
        End With
        oI2C.WriteI2C(PMIC_V3_2_15_Register)
        Dim PMIC_V3_2_16_Register As New BadgerRegister
        With PMIC_V3_2_16_Register
            .FullAddress = &H1414
            .RegisterValue = lPMIC_V3_2_16
        End With
        oI2C.WriteI2C(PMIC_V3_2_16_Register)
        Dim PMIC_V3_2_17_Register As New BadgerRegister
        With PMIC_V3_2_17_Register
            .FullAddress = &H1614
            .RegisterValue = lPMIC_V3_2_17
        End With
        oI2C.WriteI2C(PMIC_V3_2_17_Register)

        Dim OTG_Register As New BadgerRegister
        With OTG_Register
            .FullAddress = &H1114
            .RegisterValue = lOtg
        End With
        oI2C.WriteI2C(OTG_Register)

        'Pass 2 Clear Latches
        CHGR_Register.FullAddress = &H1015
        CHGR_Register.RegisterValue = &H0
        oI2C.WriteI2C(CHGR_Register)

        PMIC_V3_2_14_Register.FullAddress = &H1215
        PMIC_V3_2_14_Register.RegisterValue = &H0
        oI2C.WriteI2C(PMIC_V3_2_14_Register)

        PMIC_V3_2_15_Register.FullAddress = &H1315
        PMIC_V3_2_15_Register.RegisterValue = &H0
        oI2C.WriteI2C(PMIC_V3_2_15_Register)

        PMIC_V3_2_16_Register.FullAddress = &H1415
        PMIC_V3_2_16_Register.RegisterValue = &H0
        oI2C.WriteI2C(PMIC_V3_2_16_Register)

        PMIC_V3_2_17_Register.FullAddress = &H1615
        PMIC_V3_2_17_Register.RegisterValue = &H0
        oI2C.WriteI2C(PMIC_V3_2_17_Register)

        OTG_Register.FullAddress = &H1115
        OTG_Register.RegisterValue = &H0
        oI2C.WriteI2C(OTG_Register)

        '2nd pass restore values
        CHGR_Register.FullAddress = &H1016
        ' The masks computed at the top are written again unchanged, now at offset &H16.
        CHGR_Register.RegisterValue = lChgr
        oI2C.WriteI2C(CHGR_Register)

        PMIC_V3_2_14_Register.FullAddress = &H1216
        PMIC_V3_2_14_Register.RegisterValue = lPMIC_V3_2_14
        oI2C.WriteI2C(PMIC_V3_2_14_Register)

        PMIC_V3_2_15_Register.FullAddress = &H1316
        PMIC_V3_2_15_Register.RegisterValue = lPMIC_V3_2_15
        oI2C.WriteI2C(PMIC_V3_2_15_Register)

        PMIC_V3_2_16_Register.FullAddress = &H1416
        PMIC_V3_2_16_Register.RegisterValue = lPMIC_V3_2_16
        oI2C.WriteI2C(PMIC_V3_2_16_Register)

        PMIC_V3_2_17_Register.FullAddress = &H1616
        PMIC_V3_2_17_Register.RegisterValue = lPMIC_V3_2_17
        oI2C.WriteI2C(PMIC_V3_2_17_Register)

        OTG_Register.FullAddress = &H1116
        OTG_Register.RegisterValue = lOtg
        oI2C.WriteI2C(OTG_Register)

    End Sub

    ''' <summary>
    ''' Builds the same masks as ClearLatches, writes six offsets to every block, and returns a text
    ''' log of each address and value written.
    ''' </summary>
    Public Function EnableIRQs(ByVal tlp As TableLayoutPanel, ByVal blnPolarity As Boolean) As String
        Dim C1 As Control
        Dim i As Integer

        Dim lChgr As Integer = 0
        Dim lOtg As Integer = 0
        Dim lPMIC_V3_2_14 As Integer = 0
        Dim lPMIC_V3_2_15 As Integer = 0
        Dim lPMIC_V3_2_16 As Integer = 0
        Dim lPMIC_V3_2_17 As Integer = 0

        Dim BM As New clsBitManipulation
        For i = 1 To IRQ_Count
            C1 = tlp.GetControlFromPosition(3, i)
            Dim strSplit() = C1.Tag.ToString.Split(",")
            Dim lBit As Integer
            Dim lRegister As Integer
            lRegister = Val("&h" & strSplit(0))
            lBit = Val(strSplit(1))

            Select Case lRegister
                Case &H1000
                    If CType(C1, CheckBox).Checked = True Then lChgr = BM.SetValue(lChgr, lBit, 1, 1)
                Case &H1100
                    If CType(C1, CheckBox).Checked = True Then lOtg = BM.SetValue(lOtg, lBit, 1, 1)
                Case &H1200
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_14 = BM.SetValue(lPMIC_V3_2_14, lBit, 1, 1)
                Case &H1300
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_15 = BM.SetValue(lPMIC_V3_2_15, lBit, 1, 1)
                Case &H1400
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_16 = BM.SetValue(lPMIC_V3_2_16, lBit, 1, 1)
                Case &H1600
                    If CType(C1, CheckBox).Checked = True Then lPMIC_V3_2_17 = BM.SetValue(lPMIC_V3_2_17, lBit, 1, 1)

            End Select


        Next

        Dim sReturn As String = ""

        Dim StartingAddress As Integer
        ' Each pass uses one offset for all six blocks. The report gets one group of lines per
        ' pass.
        For i = 0 To 5
            ' Fresh copies are taken every pass, so zeroing in one pass never leaks into the next.
            Dim CHGRValue As Integer = lChgr
            Dim OTGValue As Integer = lOtg
            Dim PMIC_V3_2_14Value As Integer = lPMIC_V3_2_14
            Dim PMIC_V3_2_15Value As Integer = lPMIC_V3_2_15
            Dim PMIC_V3_2_16Value As Integer = lPMIC_V3_2_16
            Dim PMIC_V3_2_17Value As Integer = lPMIC_V3_2_17

            ' Cases are listed out of order but run in the order of i. Offset 17 gets zeros, 18
            ' and 19 share the polarity choice, 20 and 21 get the masks, and 22 gets zeros.
            Select Case i
                Case 3
                    StartingAddress = CLEAR_LATCH_OFFSET
                Case 0
                    StartingAddress = SET_TYPE_OFFSET
                    CHGRValue = 0
                    OTGValue = 0
                    PMIC_V3_2_14Value = 0
                    PMIC_V3_2_15Value = 0
                    PMIC_V3_2_16Value = 0
                    PMIC_V3_2_17Value = 0
                Case 1
                    StartingAddress = POLARITY_HIGH
                    ' When blnPolarity is False, POLARITY_HIGH gets zeros and POLARITY_LOW gets
                    ' the masks; True does the reverse. Exactly one of the two offsets therefore
                    ' receives the masks.
                    If blnPolarity = False Then
                        CHGRValue = 0
                        OTGValue = 0
                        PMIC_V3_2_14Value = 0
                        PMIC_V3_2_15Value = 0
                        PMIC_V3_2_16Value = 0
                        PMIC_V3_2_17Value = 0
                    End If
                Case 2
                    StartingAddress = POLARITY_LOW
                    If blnPolarity = True Then
                        CHGRValue = 0
                        OTGValue = 0
                        PMIC_V3_2_14Value = 0
                        PMIC_V3_2_15Value = 0
                        PMIC_V3_2_16Value = 0
                        PMIC_V3_2_17Value = 0
                    End If
                Case 4
                    StartingAddress = ENABLE_SET
                Case 5
                    StartingAddress = ENABLE_CLEAR
                    CHGRValue = 0
                    OTGValue = 0
                    PMIC_V3_2_14Value = 0
                    PMIC_V3_2_15Value = 0
                    PMIC_V3_2_16Value = 0
                    PMIC_V3_2_17Value = 0

            End Select

            Dim CHGR_Register As New BadgerRegister
            With CHGR_Register
                ' Each block base has a clear low byte and every offset fits in it, so OR acts as
                ' addition, for example &H1000 Or 20 gives &H1014.
                .FullAddress = &H1000 Or StartingAddress
                .RegisterValue = CHGRValue
            End With
            oI2C.WriteI2C(CHGR_Register)

            Dim PMIC_V3_2_14_Register As New BadgerRegister
            With PMIC_V3_2_14_Register
                .FullAddress = &H1200 Or StartingAddress
                .RegisterValue = PMIC_V3_2_14Value
            End With
            oI2C.WriteI2C(PMIC_V3_2_14_Register)

            Dim PMIC_V3_2_15_Register As New BadgerRegister
            With PMIC_V3_2_15_Register
                .FullAddress = &H1300 Or StartingAddress
                .RegisterValue = PMIC_V3_2_15Value
            End With
            oI2C.WriteI2C(PMIC_V3_2_15_Register)

            Dim PMIC_V3_2_16_Register As New BadgerRegister
            With PMIC_V3_2_16_Register
                .FullAddress = &H1400 Or StartingAddress
                .RegisterValue = PMIC_V3_2_16Value
            End With
            oI2C.WriteI2C(PMIC_V3_2_16_Register)

            Dim PMIC_V3_2_17_Register As New BadgerRegister
            With PMIC_V3_2_17_Register
                .FullAddress = &H1600 Or StartingAddress
                .RegisterValue = PMIC_V3_2_17Value
            End With
            oI2C.WriteI2C(PMIC_V3_2_17_Register)

            Dim OTG_Register As New BadgerRegister
            With OTG_Register
                .FullAddress = &H1100 Or StartingAddress
                .RegisterValue = OTGValue
            End With
            oI2C.WriteI2C(OTG_Register)

            ' The log lists OTG second although OTG is written last. Addresses are padded to five
            ' hex digits, so mask &H0C at &H1215 prints as "01215= 0C"; a mask above &HFF prints
            ' more than two digits.
            sReturn &= Hex(CHGR_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(CHGRValue).PadLeft(2, "0") & vbCrLf
            sReturn &= Hex(OTG_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(OTGValue).PadLeft(2, "0") & vbCrLf
            sReturn &= Hex(PMIC_V3_2_14_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(PMIC_V3_2_14Value).PadLeft(2, "0") & vbCrLf
            sReturn &= Hex(PMIC_V3_2_15_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(PMIC_V3_2_15Value).PadLeft(2, "0") & vbCrLf
            sReturn &= Hex(PMIC_V3_2_16_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(PMIC_V3_2_16Value).PadLeft(2, "0") & vbCrLf
            sReturn &= Hex(PMIC_V3_2_17_Register.FullAddress).PadLeft(5, "0") & "= " & Hex(PMIC_V3_2_17Value).PadLeft(2, "0") & vbCrLf
            ' Together with the last line's own vbCrLf, this leaves two blank lines between the
            ' six groups.
            sReturn &= vbCrLf & vbCrLf

        Next

        Return sReturn

    End Function

    ''' <summary>
    ''' Sets every check box in rows 1 to 38 to blnChecked, and each box whose state changes raises
    ''' its CheckedChanged event. It needs LoadControls first; otherwise the cast yields Nothing and
    ''' setting Checked throws.
    ''' </summary>
    Public Sub SelectAll(ByVal tlp As TableLayoutPanel, ByVal blnChecked As Boolean)
        Dim C1 As Control
        For i As Integer = 1 To IRQ_Count
            C1 = tlp.GetControlFromPosition(3, i)
            CType(C1, CheckBox).Checked = blnChecked
        Next i
    End Sub


End Class
