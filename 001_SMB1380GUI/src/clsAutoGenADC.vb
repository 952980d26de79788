''' <summary>
''' Binds every control on frmADC to its SMB1380 register field. Each control gets a register
''' address, a bit position, a width, a register type (Status, Command or Configuration) and a
''' PartModule. The plain ADC controls use "tadc"; the threshold direction, limit, hysteresis and
''' trip-light controls use "tadc_cmp".
''' </summary>
Public Class clsAutoGenADC
''' <summary>
''' Assigns properties only. It reads nothing from the device and writes nothing to it. Calling it
''' twice on the same form adds every combo item a second time, because the Items.Add calls never
''' clear the lists first.
''' </summary>
Public Sub LoadControlsFromGeneratedCode(ByVal frm As frmADC)
        ' The flag is raised before any control property is touched. Nothing in this method clears
        ' it, so it is still True when the method returns.
        clsADCGlobals.gblnAutoGenStarted = True
        ' This instance is used only for the SetCaption calls on the direction panels.
        Dim objSecCtrl As New clsSecondaryController

        ' Inside this With block a leading dot and an explicit frm. reach the same form, so
        ' .lblHWSettleDelay and frm.lblHWSettleDelay name one control. The block holds only
        ' property assignments, Items.Add calls and SetCaption calls, and it runs top to bottom
        ' once per call of the method. A later assignment to the same property of the same control
        ' would therefore overwrite an earlier one.
        With frm

            ' The title is the only text on the form set outside a control's own block.
            .lblTitle.Text = "SMB1380 - ADC Module"
' The eight conversion-done lights share register &H3606, with bit n-1 for channel n (CH1 = bit 0,
' CH8 = bit 7). All are Status fields, lime when set and white when clear.
.ovlSWConversionDoneCH1.TrueColor = System.Drawing.Color.Lime
' Each light takes a pair of colours: TrueColor for a set bit and FalseColor for a clear one. Both
' are assigned in every light block, so neither depends on a value the control might already
' carry.
.ovlSWConversionDoneCH1.FalseColor = System.Drawing.Color.White
' All eight done lights name &H3606, so StartingBit is the only thing that tells one light from
' another. Two lights given the same StartingBit would show the same bit, and a channel whose bit
' is not listed would have no light at all.
.ovlSWConversionDoneCH1.Register = &H3606
.ovlSWConversionDoneCH1.StartingBit = 0
.ovlSWConversionDoneCH1.NumOfBits = 1
' Status is given to every indicator light and every ADC channel reading, and to no checkbox,
' combo, option button or threshold limit. Those get Command or Configuration instead, so the type
' alone separates what the screen shows from what the user sets.
.ovlSWConversionDoneCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
' Every control bound in this method receives the same PartFamilyList string. If this line were
' left out of a new block, nothing here would supply a default; the property would keep whatever
' value the control already had.
.ovlSWConversionDoneCH1.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH1.HiddenInGUI = False
' The module strings follow the address ranges. Every control given "tadc" sits between &H3606 and
' &H3674, and every control given "tadc_cmp" sits between &H3751 and &H37E3. A new control should
' take the string of the range its Register falls in.
.ovlSWConversionDoneCH1.PartModule = "tadc"

.ovlSWConversionDoneCH2.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH2.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH2.Register = &H3606
' Channel n uses bit n-1, whose weight is 2^(n-1). CH2 is bit 1 with weight 2, so a register value
' of &H06 has bits 1 and 2 set, which this mapping assigns to CH2 and CH3.
.ovlSWConversionDoneCH2.StartingBit = 1
.ovlSWConversionDoneCH2.NumOfBits = 1
.ovlSWConversionDoneCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH2.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH2.HiddenInGUI = False
.ovlSWConversionDoneCH2.PartModule = "tadc"

.ovlSWConversionDoneCH3.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH3.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH3.Register = &H3606
.ovlSWConversionDoneCH3.StartingBit = 2
.ovlSWConversionDoneCH3.NumOfBits = 1
.ovlSWConversionDoneCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH3.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH3.HiddenInGUI = False
.ovlSWConversionDoneCH3.PartModule = "tadc"

.ovlSWConversionDoneCH4.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH4.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH4.Register = &H3606
.ovlSWConversionDoneCH4.StartingBit = 3
.ovlSWConversionDoneCH4.NumOfBits = 1
.ovlSWConversionDoneCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH4.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH4.HiddenInGUI = False
.ovlSWConversionDoneCH4.PartModule = "tadc"

.ovlSWConversionDoneCH5.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH5.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH5.Register = &H3606
.ovlSWConversionDoneCH5.StartingBit = 4
.ovlSWConversionDoneCH5.NumOfBits = 1
.ovlSWConversionDoneCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH5.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH5.HiddenInGUI = False
.ovlSWConversionDoneCH5.PartModule = "tadc"

.ovlSWConversionDoneCH6.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH6.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH6.Register = &H3606
.ovlSWConversionDoneCH6.StartingBit = 5
.ovlSWConversionDoneCH6.NumOfBits = 1
.ovlSWConversionDoneCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH6.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH6.HiddenInGUI = False
.ovlSWConversionDoneCH6.PartModule = "tadc"

.ovlSWConversionDoneCH7.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH7.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH7.Register = &H3606
.ovlSWConversionDoneCH7.StartingBit = 6
.ovlSWConversionDoneCH7.NumOfBits = 1
.ovlSWConversionDoneCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH7.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH7.HiddenInGUI = False
.ovlSWConversionDoneCH7.PartModule = "tadc"

.ovlSWConversionDoneCH8.TrueColor = System.Drawing.Color.Lime
.ovlSWConversionDoneCH8.FalseColor = System.Drawing.Color.White
.ovlSWConversionDoneCH8.Register = &H3606
' CH8 uses bit 7, weight &H80 (128). With CH1 to CH8 bound to bits 0 to 7, a value of &HFF in
' &H3606 would mean that every done bit is set.
.ovlSWConversionDoneCH8.StartingBit = 7
.ovlSWConversionDoneCH8.NumOfBits = 1
.ovlSWConversionDoneCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlSWConversionDoneCH8.PartFamilyList = "SMB1380"
.ovlSWConversionDoneCH8.HiddenInGUI = False
.ovlSWConversionDoneCH8.PartModule = "tadc"

' Error and threshold-trip lights use Red for the set state, while completion lights use Lime.
' White always means the bit is clear.
.ovlMBGError.TrueColor = System.Drawing.Color.Red
.ovlMBGError.FalseColor = System.Drawing.Color.White
' The error light sits one address above the done lights and uses only bit 0 of &H3607. No other
' control on this screen is bound to that register.
.ovlMBGError.Register = &H3607
.ovlMBGError.StartingBit = 0
.ovlMBGError.NumOfBits = 1
.ovlMBGError.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlMBGError.PartFamilyList = "SMB1380"
.ovlMBGError.HiddenInGUI = False
.ovlMBGError.PartModule = "tadc"

.ovlEOCRT.TrueColor = System.Drawing.Color.Lime
.ovlEOCRT.FalseColor = System.Drawing.Color.White
' ovlEOCRT reads bit 0 of &H3610 and ovlEOCLatched reads bit 0 of &H3618, two registers &H8 apart.
' Each is the only control bound to its address, so neither light shares a register with any other
' field here.
.ovlEOCRT.Register = &H3610
.ovlEOCRT.StartingBit = 0
.ovlEOCRT.NumOfBits = 1
.ovlEOCRT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlEOCRT.PartFamilyList = "SMB1380"
.ovlEOCRT.HiddenInGUI = False
.ovlEOCRT.PartModule = "tadc"

.ovlEOCLatched.TrueColor = System.Drawing.Color.Lime
.ovlEOCLatched.FalseColor = System.Drawing.Color.White
.ovlEOCLatched.Register = &H3618
.ovlEOCLatched.StartingBit = 0
.ovlEOCLatched.NumOfBits = 1
.ovlEOCLatched.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlEOCLatched.PartFamilyList = "SMB1380"
.ovlEOCLatched.HiddenInGUI = False
.ovlEOCLatched.PartModule = "tadc"

' Telemetry enable is a Command field at bit 7 of &H3646, the only field this screen places in
' that register.
.chkTelemetryEnable.Text = "Enable Telemetry"
.chkTelemetryEnable.InversePolarity = False
' &H3646, &H3651 and &H3652 are the only registers this screen marks as Command. Throughout this
' file, all controls in one register share the same SummitRegisterType, so a new field placed in
' &H3646 would be expected to be Command as well.
.chkTelemetryEnable.Register = &H3646
' Bit 7 has weight &H80 (128). With the enable set and every other bit of &H3646 clear, the
' register value would be &H80.
.chkTelemetryEnable.StartingBit = 7
.chkTelemetryEnable.NumOfBits = 1
.chkTelemetryEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkTelemetryEnable.PartFamilyList = "SMB1380"
.chkTelemetryEnable.HiddenInGUI = False
.chkTelemetryEnable.PartModule = "tadc"

' Software conversion requests are Command bits in &H3651, bit n-1 for channel n. They use the
' same bit order as the done lights in &H3606, so request bit k and done bit k refer to the same
' channel.
.chkConversionReqCH1.Text = "Send Conversion Req CH1"
.chkConversionReqCH1.InversePolarity = False
' Here is a worked example of the shared bit order. A value of &H05 in &H3651 has bits 0 and 2
' set, naming CH1 and CH3, and the done lights for those same two channels are bits 0 and 2 of
' &H3606.
.chkConversionReqCH1.Register = &H3651
.chkConversionReqCH1.StartingBit = 0
.chkConversionReqCH1.NumOfBits = 1
' The request bits are Command, while the per-channel options in &H3654, &H3656 and &H3657 are
' Configuration. The type goes with the register, not with the kind of control: both groups are
' plain checkboxes with InversePolarity False.
.chkConversionReqCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH1.PartFamilyList = "SMB1380"
.chkConversionReqCH1.HiddenInGUI = False
.chkConversionReqCH1.PartModule = "tadc"

.chkConversionReqCH2.Text = "Send Conversion Req CH2"
.chkConversionReqCH2.InversePolarity = False
.chkConversionReqCH2.Register = &H3651
.chkConversionReqCH2.StartingBit = 1
.chkConversionReqCH2.NumOfBits = 1
.chkConversionReqCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH2.PartFamilyList = "SMB1380"
.chkConversionReqCH2.HiddenInGUI = False
.chkConversionReqCH2.PartModule = "tadc"

.chkConversionReqCH3.Text = "Send Conversion Req CH3"
.chkConversionReqCH3.InversePolarity = False
.chkConversionReqCH3.Register = &H3651
.chkConversionReqCH3.StartingBit = 2
.chkConversionReqCH3.NumOfBits = 1
.chkConversionReqCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH3.PartFamilyList = "SMB1380"
.chkConversionReqCH3.HiddenInGUI = False
.chkConversionReqCH3.PartModule = "tadc"

.chkConversionReqCH4.Text = "Send Conversion Req CH4"
.chkConversionReqCH4.InversePolarity = False
.chkConversionReqCH4.Register = &H3651
.chkConversionReqCH4.StartingBit = 3
.chkConversionReqCH4.NumOfBits = 1
.chkConversionReqCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH4.PartFamilyList = "SMB1380"
.chkConversionReqCH4.HiddenInGUI = False
.chkConversionReqCH4.PartModule = "tadc"

.chkConversionReqCH5.Text = "Send Conversion Req CH5"
.chkConversionReqCH5.InversePolarity = False
.chkConversionReqCH5.Register = &H3651
.chkConversionReqCH5.StartingBit = 4
.chkConversionReqCH5.NumOfBits = 1
.chkConversionReqCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH5.PartFamilyList = "SMB1380"
.chkConversionReqCH5.HiddenInGUI = False
.chkConversionReqCH5.PartModule = "tadc"

.chkConversionReqCH6.Text = "Send Conversion Req CH6"
.chkConversionReqCH6.InversePolarity = False
.chkConversionReqCH6.Register = &H3651
.chkConversionReqCH6.StartingBit = 5
.chkConversionReqCH6.NumOfBits = 1
.chkConversionReqCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH6.PartFamilyList = "SMB1380"
.chkConversionReqCH6.HiddenInGUI = False
.chkConversionReqCH6.PartModule = "tadc"

.chkConversionReqCH7.Text = "Send Conversion Req CH7"
.chkConversionReqCH7.InversePolarity = False
.chkConversionReqCH7.Register = &H3651
.chkConversionReqCH7.StartingBit = 6
.chkConversionReqCH7.NumOfBits = 1
.chkConversionReqCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH7.PartFamilyList = "SMB1380"
.chkConversionReqCH7.HiddenInGUI = False
.chkConversionReqCH7.PartModule = "tadc"

.chkConversionReqCH8.Text = "Send Conversion Req CH8"
.chkConversionReqCH8.InversePolarity = False
.chkConversionReqCH8.Register = &H3651
' The last channel's bit, 8 - 1 = 7, is the same in every per-channel register on this screen.
' &H3606, &H3651, &H3652, &H3654, &H3656 and &H3657 all put CH8 at bit 7.
.chkConversionReqCH8.StartingBit = 7
.chkConversionReqCH8.NumOfBits = 1
.chkConversionReqCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkConversionReqCH8.PartFamilyList = "SMB1380"
.chkConversionReqCH8.HiddenInGUI = False
.chkConversionReqCH8.PartModule = "tadc"

' Hardware-trigger enables use &H3652, one address above the software requests, with the same
' channel-to-bit order. They are Command fields, not Configuration fields.
.chkHWConvNeededCH1.Text = "HW Trigger Conv Enable CH1"
.chkHWConvNeededCH1.InversePolarity = False
' Apart from the control name, Text and Register, this block matches chkConversionReqCH1 line for
' line: StartingBit 0, NumOfBits 1, Command type and polarity False. Turning a request block into
' a trigger block means changing exactly those three things.
.chkHWConvNeededCH1.Register = &H3652
.chkHWConvNeededCH1.StartingBit = 0
.chkHWConvNeededCH1.NumOfBits = 1
.chkHWConvNeededCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH1.PartFamilyList = "SMB1380"
.chkHWConvNeededCH1.HiddenInGUI = False
.chkHWConvNeededCH1.PartModule = "tadc"

.chkHWConvNeededCH2.Text = "HW Trigger Conv Enable CH2"
.chkHWConvNeededCH2.InversePolarity = False
.chkHWConvNeededCH2.Register = &H3652
.chkHWConvNeededCH2.StartingBit = 1
.chkHWConvNeededCH2.NumOfBits = 1
.chkHWConvNeededCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH2.PartFamilyList = "SMB1380"
.chkHWConvNeededCH2.HiddenInGUI = False
.chkHWConvNeededCH2.PartModule = "tadc"

.chkHWConvNeededCH3.Text = "HW Trigger Conv Enable CH3"
.chkHWConvNeededCH3.InversePolarity = False
.chkHWConvNeededCH3.Register = &H3652
.chkHWConvNeededCH3.StartingBit = 2
.chkHWConvNeededCH3.NumOfBits = 1
.chkHWConvNeededCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH3.PartFamilyList = "SMB1380"
.chkHWConvNeededCH3.HiddenInGUI = False
.chkHWConvNeededCH3.PartModule = "tadc"

.chkHWConvNeededCH4.Text = "HW Trigger Conv Enable CH4"
.chkHWConvNeededCH4.InversePolarity = False
.chkHWConvNeededCH4.Register = &H3652
.chkHWConvNeededCH4.StartingBit = 3
.chkHWConvNeededCH4.NumOfBits = 1
.chkHWConvNeededCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH4.PartFamilyList = "SMB1380"
.chkHWConvNeededCH4.HiddenInGUI = False
.chkHWConvNeededCH4.PartModule = "tadc"

.chkHWConvNeededCH5.Text = "HW Trigger Conv Enable CH5"
.chkHWConvNeededCH5.InversePolarity = False
.chkHWConvNeededCH5.Register = &H3652
.chkHWConvNeededCH5.StartingBit = 4
.chkHWConvNeededCH5.NumOfBits = 1
.chkHWConvNeededCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH5.PartFamilyList = "SMB1380"
.chkHWConvNeededCH5.HiddenInGUI = False
.chkHWConvNeededCH5.PartModule = "tadc"

.chkHWConvNeededCH6.Text = "HW Trigger Conv Enable CH6"
.chkHWConvNeededCH6.InversePolarity = False
.chkHWConvNeededCH6.Register = &H3652
.chkHWConvNeededCH6.StartingBit = 5
.chkHWConvNeededCH6.NumOfBits = 1
.chkHWConvNeededCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH6.PartFamilyList = "SMB1380"
.chkHWConvNeededCH6.HiddenInGUI = False
.chkHWConvNeededCH6.PartModule = "tadc"

.chkHWConvNeededCH7.Text = "HW Trigger Conv Enable CH7"
.chkHWConvNeededCH7.InversePolarity = False
.chkHWConvNeededCH7.Register = &H3652
.chkHWConvNeededCH7.StartingBit = 6
.chkHWConvNeededCH7.NumOfBits = 1
.chkHWConvNeededCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH7.PartFamilyList = "SMB1380"
.chkHWConvNeededCH7.HiddenInGUI = False
.chkHWConvNeededCH7.PartModule = "tadc"

.chkHWConvNeededCH8.Text = "HW Trigger Conv Enable CH8"
.chkHWConvNeededCH8.InversePolarity = False
.chkHWConvNeededCH8.Register = &H3652
.chkHWConvNeededCH8.StartingBit = 7
.chkHWConvNeededCH8.NumOfBits = 1
.chkHWConvNeededCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
.chkHWConvNeededCH8.PartFamilyList = "SMB1380"
.chkHWConvNeededCH8.HiddenInGUI = False
.chkHWConvNeededCH8.PartModule = "tadc"

' The label text and the combo Tag carry the same string. Change both together so the caption and
' the tagged name stay alike.
frm.lblHWSettleDelay.Text = "Hardware Settling Delay"
' No Text is assigned to the combo itself. The words the user sees come from lblHWSettleDelay, and
' Tag is the only text stored on the combo.
.cboHWSettleDelay.Tag = "Hardware Settling Delay"
' cboHWSettleDelay is the only control bound to &H3653, so bits 7 to 4 of that register have no
' control on this screen.
.cboHWSettleDelay.Register = &H3653
.cboHWSettleDelay.StartingBit = 3
.cboHWSettleDelay.NumOfBits = 4
' Both settling-delay combos are Configuration fields, like the per-channel option checkboxes
' around them. The request and trigger bits just above are Command.
.cboHWSettleDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.cboHWSettleDelay.PartFamilyList = "SMB1380"
.cboHWSettleDelay.HiddenInGUI = False
.cboHWSettleDelay.PartModule = "tadc"
' Items are added in code order, so a list index always equals the field value it writes (index 5
' -> &H5 -> "250us"). Insert or reorder entries only if the index and the value stay in step.
' Sixteen entries cover every value of the 4-bit field, bits 3 down to 0 with StartingBit = 3.
.cboHWSettleDelay.Items.Add(New BadgerList("0us", CInt(&H0), ""))
' Each BadgerList pairs a display string with an Integer value. CInt makes the hex literal an
' Integer, so &H1 is stored as the number 1, and &HA further down is stored as 10.
.cboHWSettleDelay.Items.Add(New BadgerList("50us", CInt(&H1), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("100us", CInt(&H2), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("150us", CInt(&H3), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("200us", CInt(&H4), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("250us", CInt(&H5), ""))
' Below the step change, the delay in microseconds is code * 50. Code &H6 gives 6 * 50 = 300us,
' matching the text, and code &HA gives 10 * 50 = 500us.
.cboHWSettleDelay.Items.Add(New BadgerList("300us", CInt(&H6), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("350us", CInt(&H7), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("400us", CInt(&H8), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("450us", CInt(&H9), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("500us", CInt(&HA), ""))
' The step size changes here. Codes &H0 to &HA go up by 50us (code &HA = 500us), and codes &HB to
' &HF go up by 100us. Code &HB is therefore 600us, not 550us, and the delay cannot be computed as
' code * 50us.
.cboHWSettleDelay.Items.Add(New BadgerList("600us", CInt(&HB), ""))
' Above the step change, the delay is 500us + (code - 10) * 100us. For &HC that is 500 + 2 * 100 =
' 700us, and for &HF it is 500 + 5 * 100 = 1000us, the largest entry.
.cboHWSettleDelay.Items.Add(New BadgerList("700us", CInt(&HC), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("800us", CInt(&HD), ""))
.cboHWSettleDelay.Items.Add(New BadgerList("900us", CInt(&HE), ""))
' This is the sixteenth and last entry. A seventeenth would sit at index 16, which needs a fifth
' bit and so cannot be held in the 4-bit field declared above.
.cboHWSettleDelay.Items.Add(New BadgerList("1000us", CInt(&HF), ""))

' The per-channel option registers &H3654 (long settling), &H3656 (input buffer) and &H3657
' (anti-alias filter) all put channel n at bit n-1. A channel's options therefore line up bit for
' bit across these registers.
.chkLongHWSettlingEnableCH1.Text = "Long HW Settingling Enable CH1"
' Within one per-channel register, the checkbox blocks differ only in control name, Text and
' StartingBit. Register, width, type, family, module and polarity repeat unchanged for all eight
' channels, so StartingBit is the line that must change when a block is copied to another channel.
.chkLongHWSettlingEnableCH1.InversePolarity = False
.chkLongHWSettlingEnableCH1.Register = &H3654
.chkLongHWSettlingEnableCH1.StartingBit = 0
.chkLongHWSettlingEnableCH1.NumOfBits = 1
.chkLongHWSettlingEnableCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH1.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH1.HiddenInGUI = False
.chkLongHWSettlingEnableCH1.PartModule = "tadc"

.chkLongHWSettlingEnableCH2.Text = "Long HW Settingling Enable CH2"
.chkLongHWSettlingEnableCH2.InversePolarity = False
.chkLongHWSettlingEnableCH2.Register = &H3654
.chkLongHWSettlingEnableCH2.StartingBit = 1
.chkLongHWSettlingEnableCH2.NumOfBits = 1
.chkLongHWSettlingEnableCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH2.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH2.HiddenInGUI = False
.chkLongHWSettlingEnableCH2.PartModule = "tadc"

.chkLongHWSettlingEnableCH3.Text = "Long HW Settingling Enable CH3"
.chkLongHWSettlingEnableCH3.InversePolarity = False
.chkLongHWSettlingEnableCH3.Register = &H3654
.chkLongHWSettlingEnableCH3.StartingBit = 2
.chkLongHWSettlingEnableCH3.NumOfBits = 1
.chkLongHWSettlingEnableCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH3.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH3.HiddenInGUI = False
.chkLongHWSettlingEnableCH3.PartModule = "tadc"

.chkLongHWSettlingEnableCH4.Text = "Long HW Settingling Enable CH4"
.chkLongHWSettlingEnableCH4.InversePolarity = False
.chkLongHWSettlingEnableCH4.Register = &H3654
.chkLongHWSettlingEnableCH4.StartingBit = 3
.chkLongHWSettlingEnableCH4.NumOfBits = 1
.chkLongHWSettlingEnableCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH4.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH4.HiddenInGUI = False
.chkLongHWSettlingEnableCH4.PartModule = "tadc"

.chkLongHWSettlingEnableCH5.Text = "Long HW Settingling Enable CH5"
.chkLongHWSettlingEnableCH5.InversePolarity = False
.chkLongHWSettlingEnableCH5.Register = &H3654
.chkLongHWSettlingEnableCH5.StartingBit = 4
.chkLongHWSettlingEnableCH5.NumOfBits = 1
.chkLongHWSettlingEnableCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH5.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH5.HiddenInGUI = False
.chkLongHWSettlingEnableCH5.PartModule = "tadc"

.chkLongHWSettlingEnableCH6.Text = "Long HW Settingling Enable CH6"
.chkLongHWSettlingEnableCH6.InversePolarity = False
.chkLongHWSettlingEnableCH6.Register = &H3654
.chkLongHWSettlingEnableCH6.StartingBit = 5
.chkLongHWSettlingEnableCH6.NumOfBits = 1
.chkLongHWSettlingEnableCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH6.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH6.HiddenInGUI = False
.chkLongHWSettlingEnableCH6.PartModule = "tadc"

.chkLongHWSettlingEnableCH7.Text = "Long HW Settingling Enable CH7"
.chkLongHWSettlingEnableCH7.InversePolarity = False
.chkLongHWSettlingEnableCH7.Register = &H3654
.chkLongHWSettlingEnableCH7.StartingBit = 6
.chkLongHWSettlingEnableCH7.NumOfBits = 1
.chkLongHWSettlingEnableCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH7.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH7.HiddenInGUI = False
.chkLongHWSettlingEnableCH7.PartModule = "tadc"

.chkLongHWSettlingEnableCH8.Text = "Long HW Settingling Enable CH8"
.chkLongHWSettlingEnableCH8.InversePolarity = False
.chkLongHWSettlingEnableCH8.Register = &H3654
.chkLongHWSettlingEnableCH8.StartingBit = 7
.chkLongHWSettlingEnableCH8.NumOfBits = 1
.chkLongHWSettlingEnableCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkLongHWSettlingEnableCH8.PartFamilyList = "SMB1380"
.chkLongHWSettlingEnableCH8.HiddenInGUI = False
.chkLongHWSettlingEnableCH8.PartModule = "tadc"

frm.lblLongHWSettleDelay.Text = "Long Hardware Settling Delay"
.cboLongHWSettleDelay.Tag = "Long Hardware Settling Delay"
' The long settling delay is in &H3655, the address between the per-channel long-settling enables
' (&H3654) and the input-buffer bits (&H3656). Only bits 2 down to 0 are assigned here.
.cboLongHWSettleDelay.Register = &H3655
.cboLongHWSettleDelay.StartingBit = 2
.cboLongHWSettleDelay.NumOfBits = 3
.cboLongHWSettleDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.cboLongHWSettleDelay.PartFamilyList = "SMB1380"
.cboLongHWSettleDelay.HiddenInGUI = False
.cboLongHWSettleDelay.PartModule = "tadc"
' This is a 3-bit field with eight entries, one per value. After 0us and 250us, each code doubles
' the delay: code 2 = 500us, code 3 = 1ms, up to code 7 = 16ms. As with the short delay, the list
' index equals the value written.
.cboLongHWSettleDelay.Items.Add(New BadgerList("0us", CInt(&H0), ""))
.cboLongHWSettleDelay.Items.Add(New BadgerList("250us", CInt(&H1), ""))
.cboLongHWSettleDelay.Items.Add(New BadgerList("500us", CInt(&H2), ""))
' From code 3 the text switches from us to ms, so "1ms" stands for 1000us. The unit suffix differs
' across the list, and only the Integer value follows the code in a single sequence.
.cboLongHWSettleDelay.Items.Add(New BadgerList("1ms", CInt(&H3), ""))
.cboLongHWSettleDelay.Items.Add(New BadgerList("2ms", CInt(&H4), ""))
' For codes 1 to 7 the delay is 250us * 2^(code - 1). Code 5 gives 250 * 16 = 4000us, shown as
' 4ms, and code 7 gives 250 * 64 = 16000us, shown as 16ms. Code 0 is outside this formula and is
' simply 0us.
.cboLongHWSettleDelay.Items.Add(New BadgerList("4ms", CInt(&H5), ""))
.cboLongHWSettleDelay.Items.Add(New BadgerList("8ms", CInt(&H6), ""))
.cboLongHWSettleDelay.Items.Add(New BadgerList("16ms", CInt(&H7), ""))

.chkUseInputBufferCH1.Text = "Use Input Buffer CH1"
.chkUseInputBufferCH1.InversePolarity = False
' The input-buffer register is two addresses above the long-settling enables and keeps their
' layout. chkUseInputBufferCH1 and chkLongHWSettlingEnableCH1 both sit at bit 0 of their
' registers.
.chkUseInputBufferCH1.Register = &H3656
.chkUseInputBufferCH1.StartingBit = 0
.chkUseInputBufferCH1.NumOfBits = 1
.chkUseInputBufferCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH1.PartFamilyList = "SMB1380"
.chkUseInputBufferCH1.HiddenInGUI = False
.chkUseInputBufferCH1.PartModule = "tadc"

.chkUseInputBufferCH2.Text = "Use Input Buffer CH2"
.chkUseInputBufferCH2.InversePolarity = False
.chkUseInputBufferCH2.Register = &H3656
.chkUseInputBufferCH2.StartingBit = 1
.chkUseInputBufferCH2.NumOfBits = 1
.chkUseInputBufferCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH2.PartFamilyList = "SMB1380"
.chkUseInputBufferCH2.HiddenInGUI = False
.chkUseInputBufferCH2.PartModule = "tadc"

.chkUseInputBufferCH3.Text = "Use Input Buffer CH3"
.chkUseInputBufferCH3.InversePolarity = False
.chkUseInputBufferCH3.Register = &H3656
.chkUseInputBufferCH3.StartingBit = 2
.chkUseInputBufferCH3.NumOfBits = 1
.chkUseInputBufferCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH3.PartFamilyList = "SMB1380"
.chkUseInputBufferCH3.HiddenInGUI = False
.chkUseInputBufferCH3.PartModule = "tadc"

.chkUseInputBufferCH4.Text = "Use Input Buffer CH4"
.chkUseInputBufferCH4.InversePolarity = False
.chkUseInputBufferCH4.Register = &H3656
.chkUseInputBufferCH4.StartingBit = 3
.chkUseInputBufferCH4.NumOfBits = 1
.chkUseInputBufferCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH4.PartFamilyList = "SMB1380"
.chkUseInputBufferCH4.HiddenInGUI = False
.chkUseInputBufferCH4.PartModule = "tadc"

.chkUseInputBufferCH5.Text = "Use Input Buffer CH5"
.chkUseInputBufferCH5.InversePolarity = False
.chkUseInputBufferCH5.Register = &H3656
.chkUseInputBufferCH5.StartingBit = 4
.chkUseInputBufferCH5.NumOfBits = 1
.chkUseInputBufferCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH5.PartFamilyList = "SMB1380"
.chkUseInputBufferCH5.HiddenInGUI = False
.chkUseInputBufferCH5.PartModule = "tadc"

.chkUseInputBufferCH6.Text = "Use Input Buffer CH6"
.chkUseInputBufferCH6.InversePolarity = False
.chkUseInputBufferCH6.Register = &H3656
.chkUseInputBufferCH6.StartingBit = 5
.chkUseInputBufferCH6.NumOfBits = 1
.chkUseInputBufferCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH6.PartFamilyList = "SMB1380"
.chkUseInputBufferCH6.HiddenInGUI = False
.chkUseInputBufferCH6.PartModule = "tadc"

.chkUseInputBufferCH7.Text = "Use Input Buffer CH7"
.chkUseInputBufferCH7.InversePolarity = False
.chkUseInputBufferCH7.Register = &H3656
.chkUseInputBufferCH7.StartingBit = 6
.chkUseInputBufferCH7.NumOfBits = 1
.chkUseInputBufferCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH7.PartFamilyList = "SMB1380"
.chkUseInputBufferCH7.HiddenInGUI = False
.chkUseInputBufferCH7.PartModule = "tadc"

.chkUseInputBufferCH8.Text = "Use Input Buffer CH8"
.chkUseInputBufferCH8.InversePolarity = False
.chkUseInputBufferCH8.Register = &H3656
.chkUseInputBufferCH8.StartingBit = 7
.chkUseInputBufferCH8.NumOfBits = 1
.chkUseInputBufferCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseInputBufferCH8.PartFamilyList = "SMB1380"
.chkUseInputBufferCH8.HiddenInGUI = False
.chkUseInputBufferCH8.PartModule = "tadc"

.chkUseAntialiasFilterCH1.Text = "Use Anti Alias Filter CH1"
.chkUseAntialiasFilterCH1.InversePolarity = False
' &H3657 holds only the eight anti-alias checkboxes, at bits 0 to 7, and no other control. In the
' same way, &H3654 and &H3656 each hold only their own eight checkboxes.
.chkUseAntialiasFilterCH1.Register = &H3657
.chkUseAntialiasFilterCH1.StartingBit = 0
.chkUseAntialiasFilterCH1.NumOfBits = 1
.chkUseAntialiasFilterCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH1.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH1.HiddenInGUI = False
.chkUseAntialiasFilterCH1.PartModule = "tadc"

.chkUseAntialiasFilterCH2.Text = "Use Anti Alias Filter CH2"
.chkUseAntialiasFilterCH2.InversePolarity = False
.chkUseAntialiasFilterCH2.Register = &H3657
.chkUseAntialiasFilterCH2.StartingBit = 1
.chkUseAntialiasFilterCH2.NumOfBits = 1
.chkUseAntialiasFilterCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH2.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH2.HiddenInGUI = False
.chkUseAntialiasFilterCH2.PartModule = "tadc"

.chkUseAntialiasFilterCH3.Text = "Use Anti Alias Filter CH3"
.chkUseAntialiasFilterCH3.InversePolarity = False
.chkUseAntialiasFilterCH3.Register = &H3657
.chkUseAntialiasFilterCH3.StartingBit = 2
.chkUseAntialiasFilterCH3.NumOfBits = 1
.chkUseAntialiasFilterCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH3.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH3.HiddenInGUI = False
.chkUseAntialiasFilterCH3.PartModule = "tadc"

.chkUseAntialiasFilterCH4.Text = "Use Anti Alias Filter CH4"
.chkUseAntialiasFilterCH4.InversePolarity = False
.chkUseAntialiasFilterCH4.Register = &H3657
.chkUseAntialiasFilterCH4.StartingBit = 3
.chkUseAntialiasFilterCH4.NumOfBits = 1
.chkUseAntialiasFilterCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH4.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH4.HiddenInGUI = False
.chkUseAntialiasFilterCH4.PartModule = "tadc"

.chkUseAntialiasFilterCH5.Text = "Use Anti Alias Filter CH5"
.chkUseAntialiasFilterCH5.InversePolarity = False
.chkUseAntialiasFilterCH5.Register = &H3657
.chkUseAntialiasFilterCH5.StartingBit = 4
.chkUseAntialiasFilterCH5.NumOfBits = 1
.chkUseAntialiasFilterCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH5.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH5.HiddenInGUI = False
.chkUseAntialiasFilterCH5.PartModule = "tadc"

.chkUseAntialiasFilterCH6.Text = "Use Anti Alias Filter CH6"
.chkUseAntialiasFilterCH6.InversePolarity = False
.chkUseAntialiasFilterCH6.Register = &H3657
.chkUseAntialiasFilterCH6.StartingBit = 5
.chkUseAntialiasFilterCH6.NumOfBits = 1
.chkUseAntialiasFilterCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH6.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH6.HiddenInGUI = False
.chkUseAntialiasFilterCH6.PartModule = "tadc"

.chkUseAntialiasFilterCH7.Text = "Use Anti Alias Filter CH7"
.chkUseAntialiasFilterCH7.InversePolarity = False
.chkUseAntialiasFilterCH7.Register = &H3657
.chkUseAntialiasFilterCH7.StartingBit = 6
.chkUseAntialiasFilterCH7.NumOfBits = 1
.chkUseAntialiasFilterCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH7.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH7.HiddenInGUI = False
.chkUseAntialiasFilterCH7.PartModule = "tadc"

.chkUseAntialiasFilterCH8.Text = "Use Anti Alias Filter CH8"
.chkUseAntialiasFilterCH8.InversePolarity = False
.chkUseAntialiasFilterCH8.Register = &H3657
.chkUseAntialiasFilterCH8.StartingBit = 7
.chkUseAntialiasFilterCH8.NumOfBits = 1
.chkUseAntialiasFilterCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkUseAntialiasFilterCH8.PartFamilyList = "SMB1380"
.chkUseAntialiasFilterCH8.HiddenInGUI = False
.chkUseAntialiasFilterCH8.PartModule = "tadc"

.chkADCFromSWOnly.Text = "ADC data from SW Command Only"
' This is the only checkbox in the file with InversePolarity = True. Every other checkbox uses
' False, so this control does not map its checked state to the bit the same way the others do.
' Check the polarity before copying this block to add a new checkbox.
.chkADCFromSWOnly.InversePolarity = True
' chkADCFromSWOnly is the only control bound to &H3658 and uses its bit 7, so bits 0 to 6 of that
' register have no control on this screen.
.chkADCFromSWOnly.Register = &H3658
.chkADCFromSWOnly.StartingBit = 7
.chkADCFromSWOnly.NumOfBits = 1
.chkADCFromSWOnly.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.chkADCFromSWOnly.PartFamilyList = "SMB1380"
.chkADCFromSWOnly.HiddenInGUI = False
' This is the last Command or Configuration field with PartModule "tadc". After it, only the eight
' Status readings keep that string, and then the comparator controls switch to "tadc_cmp".
.chkADCFromSWOnly.PartModule = "tadc"

' Channel readings are Status fields, so this screen only reads them. The DataType chosen for each
' channel decides which clsADCEncoding member is used for its value. CH1 to CH3 share their
' DataType with the threshold limits set further down.
.dudADCCh1.Tag = "ADC CH1"
' Readings for CH1 to CH3 are two addresses apart (&H3660, &H3662, &H3664). No control on this
' screen is bound to the odd addresses between them, such as &H3661.
.dudADCCh1.Register = &H3660
' Every multi-bit field in this file has StartingBit = NumOfBits - 1: 15/16 here, 10/11 for
' limits, 5/6 for hysteresis, 3/4 and 2/3 for the delays. A single-bit field uses StartingBit as
' its own bit position. Keep to this pattern when adding a field.
.dudADCCh1.StartingBit = 15
.dudADCCh1.NumOfBits = 16
' As Status fields, the readings share no address with the limits they are compared against. Those
' limits are Configuration fields at &H3752 and above.
.dudADCCh1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh1.PartFamilyList = "SMB1380"
.dudADCCh1.HiddenInGUI = False
' All four CH1 threshold limits further down repeat this DataType. Changing it here without
' changing them would put the reading and its limits on different encodings.
.dudADCCh1.DataType = clsADCEncoding.DataType.BATTERY_TEMP
.dudADCCh1.PartModule = "tadc"

.dudADCCh2.Tag = "ADC CH2"
.dudADCCh2.Register = &H3662
.dudADCCh2.StartingBit = 15
.dudADCCh2.NumOfBits = 16
.dudADCCh2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh2.PartFamilyList = "SMB1380"
.dudADCCh2.HiddenInGUI = False
.dudADCCh2.DataType = clsADCEncoding.DataType.SKIN_TEMP
.dudADCCh2.PartModule = "tadc"

.dudADCCh3.Tag = "ADC CH3"
.dudADCCh3.Register = &H3664
.dudADCCh3.StartingBit = 15
.dudADCCh3.NumOfBits = 16
.dudADCCh3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh3.PartFamilyList = "SMB1380"
.dudADCCh3.HiddenInGUI = False
.dudADCCh3.DataType = clsADCEncoding.DataType.DIE_TEMP
.dudADCCh3.PartModule = "tadc"

.dudADCCh4.Tag = "ADC CH4"
.dudADCCh4.Register = &H3666
.dudADCCh4.StartingBit = 15
.dudADCCh4.NumOfBits = 16
.dudADCCh4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh4.PartFamilyList = "SMB1380"
.dudADCCh4.HiddenInGUI = False
' From CH4 on, no limit on this screen shares a reading's DataType, because limits exist only for
' CH1 to CH3. Changing the DataType of CH4 to CH8 here therefore touches only that reading's
' control.
.dudADCCh4.DataType = clsADCEncoding.DataType.BATTERY_CURRENT
.dudADCCh4.PartModule = "tadc"

.dudADCCh5.Tag = "ADC CH5"
.dudADCCh5.Register = &H3668
.dudADCCh5.StartingBit = 15
.dudADCCh5.NumOfBits = 16
.dudADCCh5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh5.PartFamilyList = "SMB1380"
.dudADCCh5.HiddenInGUI = False
.dudADCCh5.DataType = clsADCEncoding.DataType.BATTERY_VOLTAGE
.dudADCCh5.PartModule = "tadc"

.dudADCCh6.Tag = "ADC CH6"
' The address step breaks here. CH5 is at &H3668, but CH6 is at &H3670, &H8 higher, and CH7 and
' CH8 then step by two again to &H3672 and &H3674. A channel's address cannot be computed as
' &H3660 + 2 * (n - 1) for every n; for n = 6 that gives &H366A, not &H3670.
.dudADCCh6.Register = &H3670
.dudADCCh6.StartingBit = 15
.dudADCCh6.NumOfBits = 16
.dudADCCh6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh6.PartFamilyList = "SMB1380"
.dudADCCh6.HiddenInGUI = False
.dudADCCh6.DataType = clsADCEncoding.DataType.INPUT_CURRENT
.dudADCCh6.PartModule = "tadc"

.dudADCCh7.Tag = "ADC CH7"
.dudADCCh7.Register = &H3672
.dudADCCh7.StartingBit = 15
.dudADCCh7.NumOfBits = 16
.dudADCCh7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh7.PartFamilyList = "SMB1380"
.dudADCCh7.HiddenInGUI = False
.dudADCCh7.DataType = clsADCEncoding.DataType.INPUT_VOLTAGE
.dudADCCh7.PartModule = "tadc"

.dudADCCh8.Tag = "ADC CH8"
.dudADCCh8.Register = &H3674
.dudADCCh8.StartingBit = 15
.dudADCCh8.NumOfBits = 16
.dudADCCh8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.dudADCCh8.PartFamilyList = "SMB1380"
.dudADCCh8.HiddenInGUI = False
' CH8 takes the same BATTERY_VOLTAGE DataType as CH5, so equal raw values at &H3674 and &H3668 are
' decoded alike. Every other reading has a DataType that no other reading uses.
.dudADCCh8.DataType = clsADCEncoding.DataType.BATTERY_VOLTAGE
.dudADCCh8.PartModule = "tadc"

' Panel Tags follow the pattern Dir_THt_CHn, threshold number then channel. The option buttons
' inside each panel instead take a Tag equal to their own caption.
.pnlDir_TH1_CH1.Tag = "Dir_TH1_CH1"
' SetCaption receives only the panel. At this point the only text the panel has been given is the
' Tag set on the line above, so keep the Tag assignment ahead of this call.
objSecCtrl.SetCaption(frm.pnlDir_TH1_CH1)
' Each threshold bank starts with its direction register and puts the CH1 limit at the next
' address: 3751/3752, 3767/3768, 377D/377E and 3793/3794. Banks are &H16 apart, for example &H3751
' + &H16 = &H3767. Within a direction register, bit n-1 holds channel n.
.pnlDir_TH1_CH1.Register = &H3751
.pnlDir_TH1_CH1.StartingBit = 0
.pnlDir_TH1_CH1.NumOfBits = 1
.pnlDir_TH1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH1_CH1.PartFamilyList = "SMB1380"
.pnlDir_TH1_CH1.HiddenInGUI = False
.pnlDir_TH1_CH1.PartModule = "tadc_cmp"

' The panel and both of its options use the same register, bit and width. The option captioned ">"
' carries SettingIndex 0 and the option captioned "<=" carries 1, which covers both values of the
' one-bit field. All ten direction groups below repeat this pairing. A change to which caption
' gets which index has to be made in every group, or channels will read back with opposite senses.
.optDirLTE_TH1_CH1.Text = ">"
.optDirLTE_TH1_CH1.Tag = ">"
.optDirLTE_TH1_CH1.SettingIndex = &H0
' The option repeats the panel's Register, StartingBit and NumOfBits exactly. Moving the panel to
' another bit means moving both of its options too, or the panel and its options would name
' different bits.
.optDirLTE_TH1_CH1.Register = &H3751
.optDirLTE_TH1_CH1.StartingBit = 0
.optDirLTE_TH1_CH1.NumOfBits = 1
.optDirLTE_TH1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH1_CH1.PartFamilyList = "SMB1380"
.optDirLTE_TH1_CH1.HiddenInGUI = False
.optDirLTE_TH1_CH1.PartModule = "tadc_cmp"

' The control whose name contains GT is the one captioned "<=" with SettingIndex 1. Its caption
' and SettingIndex, not its name, decide which value of the bit it stands for.
.optDirGT_TH1_CH1.Text = "<="
.optDirGT_TH1_CH1.Tag = "<="
.optDirGT_TH1_CH1.SettingIndex = &H1
.optDirGT_TH1_CH1.Register = &H3751
.optDirGT_TH1_CH1.StartingBit = 0
.optDirGT_TH1_CH1.NumOfBits = 1
.optDirGT_TH1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH1_CH1.PartFamilyList = "SMB1380"
.optDirGT_TH1_CH1.HiddenInGUI = False
.optDirGT_TH1_CH1.PartModule = "tadc_cmp"

.pnlDir_TH1_CH2.Tag = "Dir_TH1_CH2"
' Each direction panel gets its SetCaption call straight after its Tag line. There is one call per
' panel, ten calls in all, each on the same objSecCtrl instance.
objSecCtrl.SetCaption(frm.pnlDir_TH1_CH2)
.pnlDir_TH1_CH2.Register = &H3751
' CH2's direction is bit 1 of &H3751, the same bit position CH2 has in the done, request and trip
' registers.
.pnlDir_TH1_CH2.StartingBit = 1
.pnlDir_TH1_CH2.NumOfBits = 1
.pnlDir_TH1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH1_CH2.PartFamilyList = "SMB1380"
.pnlDir_TH1_CH2.HiddenInGUI = False
.pnlDir_TH1_CH2.PartModule = "tadc_cmp"

.optDirLTE_TH1_CH2.Text = ">"
.optDirLTE_TH1_CH2.Tag = ">"
.optDirLTE_TH1_CH2.SettingIndex = &H0
.optDirLTE_TH1_CH2.Register = &H3751
.optDirLTE_TH1_CH2.StartingBit = 1
.optDirLTE_TH1_CH2.NumOfBits = 1
.optDirLTE_TH1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH1_CH2.PartFamilyList = "SMB1380"
.optDirLTE_TH1_CH2.HiddenInGUI = False
.optDirLTE_TH1_CH2.PartModule = "tadc_cmp"

.optDirGT_TH1_CH2.Text = "<="
.optDirGT_TH1_CH2.Tag = "<="
.optDirGT_TH1_CH2.SettingIndex = &H1
.optDirGT_TH1_CH2.Register = &H3751
.optDirGT_TH1_CH2.StartingBit = 1
.optDirGT_TH1_CH2.NumOfBits = 1
.optDirGT_TH1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH1_CH2.PartFamilyList = "SMB1380"
.optDirGT_TH1_CH2.HiddenInGUI = False
.optDirGT_TH1_CH2.PartModule = "tadc_cmp"

.pnlDir_TH1_CH3.Tag = "Dir_TH1_CH3"
objSecCtrl.SetCaption(frm.pnlDir_TH1_CH3)
.pnlDir_TH1_CH3.Register = &H3751
.pnlDir_TH1_CH3.StartingBit = 2
.pnlDir_TH1_CH3.NumOfBits = 1
.pnlDir_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH1_CH3.PartFamilyList = "SMB1380"
.pnlDir_TH1_CH3.HiddenInGUI = False
.pnlDir_TH1_CH3.PartModule = "tadc_cmp"

.optDirLTE_TH1_CH3.Text = ">"
.optDirLTE_TH1_CH3.Tag = ">"
.optDirLTE_TH1_CH3.SettingIndex = &H0
.optDirLTE_TH1_CH3.Register = &H3751
.optDirLTE_TH1_CH3.StartingBit = 2
.optDirLTE_TH1_CH3.NumOfBits = 1
.optDirLTE_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH1_CH3.PartFamilyList = "SMB1380"
.optDirLTE_TH1_CH3.HiddenInGUI = False
.optDirLTE_TH1_CH3.PartModule = "tadc_cmp"

.optDirGT_TH1_CH3.Text = "<="
.optDirGT_TH1_CH3.Tag = "<="
.optDirGT_TH1_CH3.SettingIndex = &H1
.optDirGT_TH1_CH3.Register = &H3751
.optDirGT_TH1_CH3.StartingBit = 2
.optDirGT_TH1_CH3.NumOfBits = 1
.optDirGT_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH1_CH3.PartFamilyList = "SMB1380"
.optDirGT_TH1_CH3.HiddenInGUI = False
.optDirGT_TH1_CH3.PartModule = "tadc_cmp"

' Limit Tags read Channel n Threshold t, channel first. This is the reverse of the panel Tags,
' which put the threshold first as Dir_THt_CHn.
.dudThreshold1_CH1.Tag = "Channel 1 Threshold 1"
' Within a bank, the limit for channel n sits at the bank's direction register + 2n - 1. Here
' &H3751 + 1 = &H3752, and CH2 and CH3 follow at + 3 and + 5, giving &H3754 and &H3756.
.dudThreshold1_CH1.Register = &H3752
' Limits are 11 bits wide, so the raw field holds 0 to 2047. Channel readings are 16 bits wide.
' Limit addresses step by 2 (3752, 3754, 3756), while single-bit fields in this file never go past
' bit 7.
.dudThreshold1_CH1.StartingBit = 10
.dudThreshold1_CH1.NumOfBits = 11
.dudThreshold1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold1_CH1.PartFamilyList = "SMB1380"
.dudThreshold1_CH1.HiddenInGUI = False
' The DataType is the same clsADCEncoding.DataType member used by the CH1 reading (dudADCCh1).
' This keeps each limit on the same encoding as the value it is compared against. CH2 limits use
' SKIN_TEMP and CH3 limits use DIE_TEMP, matching dudADCCh2 and dudADCCh3.
.dudThreshold1_CH1.DataType = clsADCEncoding.DataType.BATTERY_TEMP
.dudThreshold1_CH1.PartModule = "tadc_cmp"

.dudThreshold1_CH2.Tag = "Channel 2 Threshold 1"
.dudThreshold1_CH2.Register = &H3754
.dudThreshold1_CH2.StartingBit = 10
.dudThreshold1_CH2.NumOfBits = 11
.dudThreshold1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold1_CH2.PartFamilyList = "SMB1380"
.dudThreshold1_CH2.HiddenInGUI = False
.dudThreshold1_CH2.DataType = clsADCEncoding.DataType.SKIN_TEMP
.dudThreshold1_CH2.PartModule = "tadc_cmp"

.dudThreshold1_CH3.Tag = "Channel 3 Threshold 1"
.dudThreshold1_CH3.Register = &H3756
.dudThreshold1_CH3.StartingBit = 10
.dudThreshold1_CH3.NumOfBits = 11
.dudThreshold1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold1_CH3.PartFamilyList = "SMB1380"
.dudThreshold1_CH3.HiddenInGUI = False
.dudThreshold1_CH3.DataType = clsADCEncoding.DataType.DIE_TEMP
.dudThreshold1_CH3.PartModule = "tadc_cmp"

.pnlDir_TH2_CH1.Tag = "Dir_TH2_CH1"
objSecCtrl.SetCaption(frm.pnlDir_TH2_CH1)
' Only bits 0 to 2 of &H3767 are bound, one for each channel that has a threshold-2 limit. These
' match the three limit registers that follow this bank's direction fields.
.pnlDir_TH2_CH1.Register = &H3767
.pnlDir_TH2_CH1.StartingBit = 0
.pnlDir_TH2_CH1.NumOfBits = 1
.pnlDir_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH2_CH1.PartFamilyList = "SMB1380"
.pnlDir_TH2_CH1.HiddenInGUI = False
.pnlDir_TH2_CH1.PartModule = "tadc_cmp"

.optDirLTE_TH2_CH1.Text = ">"
.optDirLTE_TH2_CH1.Tag = ">"
.optDirLTE_TH2_CH1.SettingIndex = &H0
.optDirLTE_TH2_CH1.Register = &H3767
.optDirLTE_TH2_CH1.StartingBit = 0
.optDirLTE_TH2_CH1.NumOfBits = 1
.optDirLTE_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH2_CH1.PartFamilyList = "SMB1380"
.optDirLTE_TH2_CH1.HiddenInGUI = False
.optDirLTE_TH2_CH1.PartModule = "tadc_cmp"

.optDirGT_TH2_CH1.Text = "<="
.optDirGT_TH2_CH1.Tag = "<="
.optDirGT_TH2_CH1.SettingIndex = &H1
.optDirGT_TH2_CH1.Register = &H3767
.optDirGT_TH2_CH1.StartingBit = 0
.optDirGT_TH2_CH1.NumOfBits = 1
.optDirGT_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH2_CH1.PartFamilyList = "SMB1380"
.optDirGT_TH2_CH1.HiddenInGUI = False
.optDirGT_TH2_CH1.PartModule = "tadc_cmp"

.pnlDir_TH2_CH2.Tag = "Dir_TH2_CH2"
objSecCtrl.SetCaption(frm.pnlDir_TH2_CH2)
.pnlDir_TH2_CH2.Register = &H3767
.pnlDir_TH2_CH2.StartingBit = 1
.pnlDir_TH2_CH2.NumOfBits = 1
.pnlDir_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH2_CH2.PartFamilyList = "SMB1380"
.pnlDir_TH2_CH2.HiddenInGUI = False
.pnlDir_TH2_CH2.PartModule = "tadc_cmp"

.optDirLTE_TH2_CH2.Text = ">"
.optDirLTE_TH2_CH2.Tag = ">"
.optDirLTE_TH2_CH2.SettingIndex = &H0
.optDirLTE_TH2_CH2.Register = &H3767
.optDirLTE_TH2_CH2.StartingBit = 1
.optDirLTE_TH2_CH2.NumOfBits = 1
.optDirLTE_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH2_CH2.PartFamilyList = "SMB1380"
.optDirLTE_TH2_CH2.HiddenInGUI = False
.optDirLTE_TH2_CH2.PartModule = "tadc_cmp"

.optDirGT_TH2_CH2.Text = "<="
.optDirGT_TH2_CH2.Tag = "<="
.optDirGT_TH2_CH2.SettingIndex = &H1
.optDirGT_TH2_CH2.Register = &H3767
.optDirGT_TH2_CH2.StartingBit = 1
.optDirGT_TH2_CH2.NumOfBits = 1
.optDirGT_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH2_CH2.PartFamilyList = "SMB1380"
.optDirGT_TH2_CH2.HiddenInGUI = False
.optDirGT_TH2_CH2.PartModule = "tadc_cmp"

.pnlDir_TH2_CH3.Tag = "Dir_TH2_CH3"
objSecCtrl.SetCaption(frm.pnlDir_TH2_CH3)
.pnlDir_TH2_CH3.Register = &H3767
.pnlDir_TH2_CH3.StartingBit = 2
.pnlDir_TH2_CH3.NumOfBits = 1
.pnlDir_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH2_CH3.PartFamilyList = "SMB1380"
.pnlDir_TH2_CH3.HiddenInGUI = False
.pnlDir_TH2_CH3.PartModule = "tadc_cmp"

.optDirLTE_TH2_CH3.Text = ">"
.optDirLTE_TH2_CH3.Tag = ">"
.optDirLTE_TH2_CH3.SettingIndex = &H0
.optDirLTE_TH2_CH3.Register = &H3767
.optDirLTE_TH2_CH3.StartingBit = 2
.optDirLTE_TH2_CH3.NumOfBits = 1
.optDirLTE_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH2_CH3.PartFamilyList = "SMB1380"
.optDirLTE_TH2_CH3.HiddenInGUI = False
.optDirLTE_TH2_CH3.PartModule = "tadc_cmp"

.optDirGT_TH2_CH3.Text = "<="
.optDirGT_TH2_CH3.Tag = "<="
.optDirGT_TH2_CH3.SettingIndex = &H1
.optDirGT_TH2_CH3.Register = &H3767
.optDirGT_TH2_CH3.StartingBit = 2
.optDirGT_TH2_CH3.NumOfBits = 1
.optDirGT_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH2_CH3.PartFamilyList = "SMB1380"
.optDirGT_TH2_CH3.HiddenInGUI = False
.optDirGT_TH2_CH3.PartModule = "tadc_cmp"

.dudThreshold2_CH1.Tag = "Channel 1 Threshold 2"
.dudThreshold2_CH1.Register = &H3768
.dudThreshold2_CH1.StartingBit = 10
.dudThreshold2_CH1.NumOfBits = 11
.dudThreshold2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold2_CH1.PartFamilyList = "SMB1380"
.dudThreshold2_CH1.HiddenInGUI = False
.dudThreshold2_CH1.DataType = clsADCEncoding.DataType.BATTERY_TEMP
.dudThreshold2_CH1.PartModule = "tadc_cmp"

.dudThreshold2_CH2.Tag = "Channel 2 Threshold 2"
.dudThreshold2_CH2.Register = &H376A
.dudThreshold2_CH2.StartingBit = 10
.dudThreshold2_CH2.NumOfBits = 11
.dudThreshold2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold2_CH2.PartFamilyList = "SMB1380"
.dudThreshold2_CH2.HiddenInGUI = False
.dudThreshold2_CH2.DataType = clsADCEncoding.DataType.SKIN_TEMP
.dudThreshold2_CH2.PartModule = "tadc_cmp"

.dudThreshold2_CH3.Tag = "Channel 3 Threshold 2"
' Here is a worked example of the limit rule for threshold 2, channel 3: &H3767 + 2 * 3 - 1 =
' &H3767 + 5 = &H376C.
.dudThreshold2_CH3.Register = &H376C
.dudThreshold2_CH3.StartingBit = 10
.dudThreshold2_CH3.NumOfBits = 11
.dudThreshold2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold2_CH3.PartFamilyList = "SMB1380"
.dudThreshold2_CH3.HiddenInGUI = False
.dudThreshold2_CH3.DataType = clsADCEncoding.DataType.DIE_TEMP
.dudThreshold2_CH3.PartModule = "tadc_cmp"

.pnlDir_TH3_CH1.Tag = "Dir_TH3_CH1"
objSecCtrl.SetCaption(frm.pnlDir_TH3_CH1)
' Like &H3751 and &H3767, this bank's direction register &H377D is an odd address, while every
' limit address in all four banks is even.
.pnlDir_TH3_CH1.Register = &H377D
.pnlDir_TH3_CH1.StartingBit = 0
.pnlDir_TH3_CH1.NumOfBits = 1
.pnlDir_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH3_CH1.PartFamilyList = "SMB1380"
.pnlDir_TH3_CH1.HiddenInGUI = False
.pnlDir_TH3_CH1.PartModule = "tadc_cmp"

.optDirLTE_TH3_CH1.Text = ">"
.optDirLTE_TH3_CH1.Tag = ">"
.optDirLTE_TH3_CH1.SettingIndex = &H0
.optDirLTE_TH3_CH1.Register = &H377D
.optDirLTE_TH3_CH1.StartingBit = 0
.optDirLTE_TH3_CH1.NumOfBits = 1
.optDirLTE_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH3_CH1.PartFamilyList = "SMB1380"
.optDirLTE_TH3_CH1.HiddenInGUI = False
.optDirLTE_TH3_CH1.PartModule = "tadc_cmp"

.optDirGT_TH3_CH1.Text = "<="
.optDirGT_TH3_CH1.Tag = "<="
.optDirGT_TH3_CH1.SettingIndex = &H1
.optDirGT_TH3_CH1.Register = &H377D
.optDirGT_TH3_CH1.StartingBit = 0
.optDirGT_TH3_CH1.NumOfBits = 1
.optDirGT_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH3_CH1.PartFamilyList = "SMB1380"
.optDirGT_TH3_CH1.HiddenInGUI = False
.optDirGT_TH3_CH1.PartModule = "tadc_cmp"

.pnlDir_TH3_CH2.Tag = "Dir_TH3_CH2"
objSecCtrl.SetCaption(frm.pnlDir_TH3_CH2)
.pnlDir_TH3_CH2.Register = &H377D
.pnlDir_TH3_CH2.StartingBit = 1
.pnlDir_TH3_CH2.NumOfBits = 1
.pnlDir_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH3_CH2.PartFamilyList = "SMB1380"
.pnlDir_TH3_CH2.HiddenInGUI = False
.pnlDir_TH3_CH2.PartModule = "tadc_cmp"

.optDirLTE_TH3_CH2.Text = ">"
.optDirLTE_TH3_CH2.Tag = ">"
.optDirLTE_TH3_CH2.SettingIndex = &H0
.optDirLTE_TH3_CH2.Register = &H377D
.optDirLTE_TH3_CH2.StartingBit = 1
.optDirLTE_TH3_CH2.NumOfBits = 1
.optDirLTE_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH3_CH2.PartFamilyList = "SMB1380"
.optDirLTE_TH3_CH2.HiddenInGUI = False
.optDirLTE_TH3_CH2.PartModule = "tadc_cmp"

.optDirGT_TH3_CH2.Text = "<="
.optDirGT_TH3_CH2.Tag = "<="
.optDirGT_TH3_CH2.SettingIndex = &H1
.optDirGT_TH3_CH2.Register = &H377D
.optDirGT_TH3_CH2.StartingBit = 1
.optDirGT_TH3_CH2.NumOfBits = 1
.optDirGT_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH3_CH2.PartFamilyList = "SMB1380"
.optDirGT_TH3_CH2.HiddenInGUI = False
.optDirGT_TH3_CH2.PartModule = "tadc_cmp"

.pnlDir_TH3_CH3.Tag = "Dir_TH3_CH3"
objSecCtrl.SetCaption(frm.pnlDir_TH3_CH3)
.pnlDir_TH3_CH3.Register = &H377D
.pnlDir_TH3_CH3.StartingBit = 2
.pnlDir_TH3_CH3.NumOfBits = 1
.pnlDir_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH3_CH3.PartFamilyList = "SMB1380"
.pnlDir_TH3_CH3.HiddenInGUI = False
.pnlDir_TH3_CH3.PartModule = "tadc_cmp"

.optDirLTE_TH3_CH3.Text = ">"
.optDirLTE_TH3_CH3.Tag = ">"
.optDirLTE_TH3_CH3.SettingIndex = &H0
.optDirLTE_TH3_CH3.Register = &H377D
.optDirLTE_TH3_CH3.StartingBit = 2
.optDirLTE_TH3_CH3.NumOfBits = 1
.optDirLTE_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH3_CH3.PartFamilyList = "SMB1380"
.optDirLTE_TH3_CH3.HiddenInGUI = False
.optDirLTE_TH3_CH3.PartModule = "tadc_cmp"

.optDirGT_TH3_CH3.Text = "<="
.optDirGT_TH3_CH3.Tag = "<="
.optDirGT_TH3_CH3.SettingIndex = &H1
.optDirGT_TH3_CH3.Register = &H377D
.optDirGT_TH3_CH3.StartingBit = 2
.optDirGT_TH3_CH3.NumOfBits = 1
.optDirGT_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH3_CH3.PartFamilyList = "SMB1380"
.optDirGT_TH3_CH3.HiddenInGUI = False
.optDirGT_TH3_CH3.PartModule = "tadc_cmp"

.dudThreshold3_CH1.Tag = "Channel 1 Threshold 3"
.dudThreshold3_CH1.Register = &H377E
.dudThreshold3_CH1.StartingBit = 10
.dudThreshold3_CH1.NumOfBits = 11
.dudThreshold3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold3_CH1.PartFamilyList = "SMB1380"
.dudThreshold3_CH1.HiddenInGUI = False
.dudThreshold3_CH1.DataType = clsADCEncoding.DataType.BATTERY_TEMP
.dudThreshold3_CH1.PartModule = "tadc_cmp"

.dudThreshold3_CH2.Tag = "Channel 2 Threshold 3"
' The + 3 step for CH2 crosses a hex digit: &H377D + 3 = &H3780, because D (13) + 3 = 16 carries
' into the next digit.
.dudThreshold3_CH2.Register = &H3780
.dudThreshold3_CH2.StartingBit = 10
.dudThreshold3_CH2.NumOfBits = 11
.dudThreshold3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold3_CH2.PartFamilyList = "SMB1380"
.dudThreshold3_CH2.HiddenInGUI = False
.dudThreshold3_CH2.DataType = clsADCEncoding.DataType.SKIN_TEMP
.dudThreshold3_CH2.PartModule = "tadc_cmp"

.dudThreshold3_CH3.Tag = "Channel 3 Threshold 3"
.dudThreshold3_CH3.Register = &H3782
.dudThreshold3_CH3.StartingBit = 10
.dudThreshold3_CH3.NumOfBits = 11
.dudThreshold3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold3_CH3.PartFamilyList = "SMB1380"
.dudThreshold3_CH3.HiddenInGUI = False
.dudThreshold3_CH3.DataType = clsADCEncoding.DataType.DIE_TEMP
.dudThreshold3_CH3.PartModule = "tadc_cmp"

' This is the only direction panel in its bank. Bits 1 and 2 of &H3793 are not bound to any
' control here.
.pnlDir_TH4_CH1.Tag = "Dir_TH4_CH1"
' This is the tenth and last SetCaption call. objSecCtrl is not used after it, and each call of
' this method creates a fresh instance.
objSecCtrl.SetCaption(frm.pnlDir_TH4_CH1)
.pnlDir_TH4_CH1.Register = &H3793
.pnlDir_TH4_CH1.StartingBit = 0
.pnlDir_TH4_CH1.NumOfBits = 1
.pnlDir_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.pnlDir_TH4_CH1.PartFamilyList = "SMB1380"
.pnlDir_TH4_CH1.HiddenInGUI = False
.pnlDir_TH4_CH1.PartModule = "tadc_cmp"

.optDirLTE_TH4_CH1.Text = ">"
.optDirLTE_TH4_CH1.Tag = ">"
.optDirLTE_TH4_CH1.SettingIndex = &H0
.optDirLTE_TH4_CH1.Register = &H3793
.optDirLTE_TH4_CH1.StartingBit = 0
.optDirLTE_TH4_CH1.NumOfBits = 1
.optDirLTE_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirLTE_TH4_CH1.PartFamilyList = "SMB1380"
.optDirLTE_TH4_CH1.HiddenInGUI = False
.optDirLTE_TH4_CH1.PartModule = "tadc_cmp"

.optDirGT_TH4_CH1.Text = "<="
.optDirGT_TH4_CH1.Tag = "<="
.optDirGT_TH4_CH1.SettingIndex = &H1
.optDirGT_TH4_CH1.Register = &H3793
.optDirGT_TH4_CH1.StartingBit = 0
.optDirGT_TH4_CH1.NumOfBits = 1
.optDirGT_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.optDirGT_TH4_CH1.PartFamilyList = "SMB1380"
.optDirGT_TH4_CH1.HiddenInGUI = False
.optDirGT_TH4_CH1.PartModule = "tadc_cmp"

.dudThreshold4_CH1.Tag = "Channel 1 Threshold 4"
' &H3794 = &H3793 + 1 follows the same limit rule with n = 1. No other register in this bank is
' bound by this method.
.dudThreshold4_CH1.Register = &H3794
.dudThreshold4_CH1.StartingBit = 10
.dudThreshold4_CH1.NumOfBits = 11
.dudThreshold4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold4_CH1.PartFamilyList = "SMB1380"
.dudThreshold4_CH1.HiddenInGUI = False
' All four CH1 limits use BATTERY_TEMP, the DataType of dudADCCh1. Threshold 4's limit is
' therefore decoded the same way as the limits of thresholds 1 to 3.
.dudThreshold4_CH1.DataType = clsADCEncoding.DataType.BATTERY_TEMP
.dudThreshold4_CH1.PartModule = "tadc_cmp"

' Only channel 1 has hysteresis controls, one for each of its four thresholds. Channels 2 and 3
' have none on this screen.
.dudThreshold1_CH1_Hyst.Tag = "Channel 1 Threshold 1 Hysteresis"
.dudThreshold1_CH1_Hyst.Register = &H37B0
' Hysteresis is 6 bits wide, a raw range of 0 to 63. These fields step the address by 1 (37B0 to
' 37B3), one register per CH1 threshold, in threshold order.
.dudThreshold1_CH1_Hyst.StartingBit = 5
.dudThreshold1_CH1_Hyst.NumOfBits = 6
.dudThreshold1_CH1_Hyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold1_CH1_Hyst.PartFamilyList = "SMB1380"
.dudThreshold1_CH1_Hyst.HiddenInGUI = False
' Hysteresis does not take its channel's BATTERY_TEMP DataType. All four hysteresis controls use
' HYSTERESIS, a member that no reading or limit uses, so a hysteresis value is not decoded with
' the CH1 reading's encoding.
.dudThreshold1_CH1_Hyst.DataType = clsADCEncoding.DataType.HYSTERESIS
.dudThreshold1_CH1_Hyst.PartModule = "tadc_cmp"

' Each hysteresis Tag is the matching limit Tag plus " Hysteresis", so this control pairs with
' dudThreshold2_CH1. No other field in &H37B0 to &H37B3 is bound on this screen.
.dudThreshold2_CH1_Hyst.Tag = "Channel 1 Threshold 2 Hysteresis"
.dudThreshold2_CH1_Hyst.Register = &H37B1
.dudThreshold2_CH1_Hyst.StartingBit = 5
.dudThreshold2_CH1_Hyst.NumOfBits = 6
.dudThreshold2_CH1_Hyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold2_CH1_Hyst.PartFamilyList = "SMB1380"
.dudThreshold2_CH1_Hyst.HiddenInGUI = False
.dudThreshold2_CH1_Hyst.DataType = clsADCEncoding.DataType.HYSTERESIS
.dudThreshold2_CH1_Hyst.PartModule = "tadc_cmp"

.dudThreshold3_CH1_Hyst.Tag = "Channel 1 Threshold 3 Hysteresis"
.dudThreshold3_CH1_Hyst.Register = &H37B2
.dudThreshold3_CH1_Hyst.StartingBit = 5
.dudThreshold3_CH1_Hyst.NumOfBits = 6
.dudThreshold3_CH1_Hyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold3_CH1_Hyst.PartFamilyList = "SMB1380"
.dudThreshold3_CH1_Hyst.HiddenInGUI = False
.dudThreshold3_CH1_Hyst.DataType = clsADCEncoding.DataType.HYSTERESIS
.dudThreshold3_CH1_Hyst.PartModule = "tadc_cmp"

.dudThreshold4_CH1_Hyst.Tag = "Channel 1 Threshold 4 Hysteresis"
.dudThreshold4_CH1_Hyst.Register = &H37B3
.dudThreshold4_CH1_Hyst.StartingBit = 5
.dudThreshold4_CH1_Hyst.NumOfBits = 6
.dudThreshold4_CH1_Hyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
.dudThreshold4_CH1_Hyst.PartFamilyList = "SMB1380"
.dudThreshold4_CH1_Hyst.HiddenInGUI = False
.dudThreshold4_CH1_Hyst.DataType = clsADCEncoding.DataType.HYSTERESIS
.dudThreshold4_CH1_Hyst.PartModule = "tadc_cmp"

' Trip lights use one register per threshold number, from &H37E0 for threshold 1 to &H37E3 for
' threshold 4. Within each register, bit n-1 is channel n, the same layout as the direction
' registers.
.ovlThreshold1_CH1.TrueColor = System.Drawing.Color.Red
.ovlThreshold1_CH1.FalseColor = System.Drawing.Color.White
.ovlThreshold1_CH1.Register = &H37E0
.ovlThreshold1_CH1.StartingBit = 0
.ovlThreshold1_CH1.NumOfBits = 1
' Trip registers are Status, as the done lights are. The direction, limit and hysteresis fields
' they relate to are all Configuration.
.ovlThreshold1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold1_CH1.PartFamilyList = "SMB1380"
.ovlThreshold1_CH1.HiddenInGUI = False
.ovlThreshold1_CH1.PartModule = "tadc_cmp"

.ovlThreshold1_CH2.TrueColor = System.Drawing.Color.Red
.ovlThreshold1_CH2.FalseColor = System.Drawing.Color.White
.ovlThreshold1_CH2.Register = &H37E0
' A value of &H05 in &H37E0 has bits 0 and 2 set, which this layout assigns to the threshold-1
' trips on CH1 and CH3.
.ovlThreshold1_CH2.StartingBit = 1
.ovlThreshold1_CH2.NumOfBits = 1
.ovlThreshold1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold1_CH2.PartFamilyList = "SMB1380"
.ovlThreshold1_CH2.HiddenInGUI = False
.ovlThreshold1_CH2.PartModule = "tadc_cmp"

.ovlThreshold1_CH3.TrueColor = System.Drawing.Color.Red
.ovlThreshold1_CH3.FalseColor = System.Drawing.Color.White
.ovlThreshold1_CH3.Register = &H37E0
.ovlThreshold1_CH3.StartingBit = 2
.ovlThreshold1_CH3.NumOfBits = 1
.ovlThreshold1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold1_CH3.PartFamilyList = "SMB1380"
.ovlThreshold1_CH3.HiddenInGUI = False
.ovlThreshold1_CH3.PartModule = "tadc_cmp"

.ovlThreshold2_CH1.TrueColor = System.Drawing.Color.Red
.ovlThreshold2_CH1.FalseColor = System.Drawing.Color.White
' For threshold t, the trip register is &H37E0 + (t - 1). This is the same offset rule the
' hysteresis registers follow from &H37B0.
.ovlThreshold2_CH1.Register = &H37E1
.ovlThreshold2_CH1.StartingBit = 0
.ovlThreshold2_CH1.NumOfBits = 1
.ovlThreshold2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold2_CH1.PartFamilyList = "SMB1380"
.ovlThreshold2_CH1.HiddenInGUI = False
.ovlThreshold2_CH1.PartModule = "tadc_cmp"

.ovlThreshold2_CH2.TrueColor = System.Drawing.Color.Red
.ovlThreshold2_CH2.FalseColor = System.Drawing.Color.White
.ovlThreshold2_CH2.Register = &H37E1
.ovlThreshold2_CH2.StartingBit = 1
.ovlThreshold2_CH2.NumOfBits = 1
.ovlThreshold2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold2_CH2.PartFamilyList = "SMB1380"
.ovlThreshold2_CH2.HiddenInGUI = False
.ovlThreshold2_CH2.PartModule = "tadc_cmp"

.ovlThreshold2_CH3.TrueColor = System.Drawing.Color.Red
.ovlThreshold2_CH3.FalseColor = System.Drawing.Color.White
.ovlThreshold2_CH3.Register = &H37E1
.ovlThreshold2_CH3.StartingBit = 2
.ovlThreshold2_CH3.NumOfBits = 1
.ovlThreshold2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold2_CH3.PartFamilyList = "SMB1380"
.ovlThreshold2_CH3.HiddenInGUI = False
.ovlThreshold2_CH3.PartModule = "tadc_cmp"

.ovlThreshold3_CH1.TrueColor = System.Drawing.Color.Red
.ovlThreshold3_CH1.FalseColor = System.Drawing.Color.White
.ovlThreshold3_CH1.Register = &H37E2
.ovlThreshold3_CH1.StartingBit = 0
.ovlThreshold3_CH1.NumOfBits = 1
.ovlThreshold3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold3_CH1.PartFamilyList = "SMB1380"
.ovlThreshold3_CH1.HiddenInGUI = False
.ovlThreshold3_CH1.PartModule = "tadc_cmp"

.ovlThreshold3_CH2.TrueColor = System.Drawing.Color.Red
.ovlThreshold3_CH2.FalseColor = System.Drawing.Color.White
.ovlThreshold3_CH2.Register = &H37E2
.ovlThreshold3_CH2.StartingBit = 1
.ovlThreshold3_CH2.NumOfBits = 1
.ovlThreshold3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold3_CH2.PartFamilyList = "SMB1380"
.ovlThreshold3_CH2.HiddenInGUI = False
.ovlThreshold3_CH2.PartModule = "tadc_cmp"

.ovlThreshold3_CH3.TrueColor = System.Drawing.Color.Red
.ovlThreshold3_CH3.FalseColor = System.Drawing.Color.White
.ovlThreshold3_CH3.Register = &H37E2
.ovlThreshold3_CH3.StartingBit = 2
.ovlThreshold3_CH3.NumOfBits = 1
.ovlThreshold3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold3_CH3.PartFamilyList = "SMB1380"
.ovlThreshold3_CH3.HiddenInGUI = False
.ovlThreshold3_CH3.PartModule = "tadc_cmp"

' Threshold 4 exists only for channel 1, so its direction register, limit, hysteresis and trip
' light each use bit 0 or a single field. No CH2 or CH3 counterpart exists anywhere on this
' screen.
.ovlThreshold4_CH1.TrueColor = System.Drawing.Color.Red
.ovlThreshold4_CH1.FalseColor = System.Drawing.Color.White
.ovlThreshold4_CH1.Register = &H37E3
.ovlThreshold4_CH1.StartingBit = 0
.ovlThreshold4_CH1.NumOfBits = 1
.ovlThreshold4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
.ovlThreshold4_CH1.PartFamilyList = "SMB1380"
.ovlThreshold4_CH1.HiddenInGUI = False
' Every trip-light block makes the same nine assignments in the same order, from TrueColor through
' PartModule. A new light needs all nine, since none of these properties is set anywhere else in
' the method.
.ovlThreshold4_CH1.PartModule = "tadc_cmp"

        End With
    End Sub

End Class
