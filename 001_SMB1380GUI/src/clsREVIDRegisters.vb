''' <summary>
''' Builds the fixed table of revision, ID, security and manufacturing-trace registers as a list of
''' BadgerRegister objects, each with its address and attributes. All state lives inside
''' GetRegisters: it fills each object through a With block, appends it and returns the list, so
''' separate calls share nothing. Entries are appended in ascending address order, in blocks at
''' &amp;H100-&amp;H105, &amp;H150-&amp;H151, &amp;H160-&amp;H161, &amp;H1D0 and
''' &amp;H1F0-&amp;H1FF, and the gaps between those blocks have no entry. Every entry uses the full
''' mask &amp;HFF and starts at value 0. The blocks differ only in Type, ReadWriteAttribute, No_Doc
''' and Sec_Lock_Access.
''' </summary>
Public Class clsREVIDRegisters

    ''' <summary>
    ''' Each call returns a new list of new objects. The list order here is the order in which
    ''' registers are read from the chip and fed into FindChecksum. Addresses must stay unique,
    ''' because lookups use Find and only the first match is ever returned.
    ''' </summary>
    Public Function GetRegisters() As List(Of BadgerRegister)

        ' The list is created inside the call, so a caller that changes RegisterValue on the
        ' returned objects does not change what a later call returns.
        Dim lstModuleRegs As List(Of BadgerRegister) = New List(Of BadgerRegister)
        ' One variable is reused for every entry. Each block begins with New, so the list gets a
        ' distinct object each time rather than many references to one object. Reassigning the
        ' variable after Add does not touch the entry already in the list.
        Dim objReg As BadgerRegister

        ' REVISION1 to PERPH_SUBTYPE at &H100 to &H105 all have Type "0" and ReadWriteAttribute
        ' "0". Every register starts at value 0 with BitsUsedMask &HFF, so DefaultUnusedBitsToZero
        ' clears no bits in them.
        objReg = New BadgerRegister
        ' All nine properties are set in each block. A property left out of a new block would keep
        ' BadgerRegister's own default, not a value chosen in this table.
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            ' &HFF marks all eight bits of the byte as used, so no bit of this register counts as
            ' unused.
            .BitsUsedMask = &HFF
            ' Zero is only a starting value. Nothing here reads the chip, so a real value has to
            ' be stored on the object later.
            .RegisterValue = &H0
            .Name = "REVISION1"
            .FullAddress = &H100
            ' Type groups the entries: "0" for this first run, "6" for the SBL_ID and spare
            ' entries, "7" only for SEC_ACCESS, and "5" for the &H1F0-&H1FF block.
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        ' Add order fixes each entry's index. Inserting a register in the middle shifts the index
        ' of every entry after it.
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "REVISION2"
            .FullAddress = &H101
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "REVISION3"
            .FullAddress = &H102
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "REVISION4"
            .FullAddress = &H103
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "PERPH_TYPE"
            ' PERPH_TYPE takes the next address after REVISION4, so &H100 through &H105 form one
            ' unbroken run of six entries.
            .FullAddress = &H104
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "PERPH_SUBTYPE"
            ' After &H105 the addresses jump to &H150. &H106 to &H14F have no entry, so a Find on
            ' one of those addresses returns Nothing rather than a register.
            .FullAddress = &H105
            .Type = "0"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        ' SBL_ID_0 and SBL_ID_1 at &H150 and &H151 have Type "6" and ReadWriteAttribute "1".
        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "SBL_ID_0"
            ' ReadWriteAttribute changes from "0" to "1" at this block. Every entry from here on
            ' has "1" except TRIM_NUM.
            .FullAddress = &H150
            .Type = "6"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "SBL_ID_1"
            .FullAddress = &H151
            .Type = "6"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        ' The spares at &H160 and &H161 share Type "6" with the SBL_ID registers but have No_Doc
        ' set to 1.
        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            ' No_Doc is 1 only for the two spares and for every entry from &H1F0 up. All the other
            ' entries keep 0.
            .No_Doc = 1
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "REV_ID_SPARE_0"
            ' The spares sit at &H160 and &H161, separate from the SBL_ID pair at &H150 and &H151,
            ' with a gap of fourteen addresses in between.
            .FullAddress = &H160
            .Type = "6"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "REV_ID_SPARE_1"
            .FullAddress = &H161
            .Type = "6"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        ' SEC_ACCESS has the low address byte &HD0 (&H1D0 And &HFF). WriteRegistersRevId skips
        ' that low byte for REV_ID-type registers.
        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 0
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "SEC_ACCESS"
            ' SEC_ACCESS stands alone: it is the only entry at &H1Dx and the only one with Type
            ' "7". Sec_Lock_Access is 0 here, as it is for every entry before TP_REV.
            .FullAddress = &H1D0
            .Type = "7"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        ' TRIM_NUM is the only Type "5" register with ReadWriteAttribute "0" and Sec_Lock_Access
        ' 0.
        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 0
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "TRIM_NUM"
            ' TRIM_NUM opens the last block, sixteen contiguous addresses from &H1F0 to &H1FF. All
            ' of them share the high part &H1 with SEC_ACCESS, and their low bytes run from &HF0
            ' to &HFF.
            .FullAddress = &H1F0
            .Type = "5"
            .ReadWriteAttribute = "0"
        End With
        lstModuleRegs.Add(objReg)

        ' From TP_REV at &H1F1 up to MFG_ID_SPARE at &H1FF, each register has Type "5", No_Doc 1,
        ' Sec_Lock_Access 1 and ReadWriteAttribute "1".
        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            ' Sec_Lock_Access is set to 1 for the first time here. Exactly the fifteen entries
            ' &H1F1 to &H1FF have it, so a filter on Sec_Lock_Access = 1 selects that run and
            ' nothing else.
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "TP_REV"
            ' The low byte is &HF1 (&H1F1 And &HFF), which differs from the &HD0 that the
            ' SEC_ACCESS comment refers to.
            .FullAddress = &H1F1
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "FAB_ID"
            .FullAddress = &H1F2
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "WAFER_ID"
            .FullAddress = &H1F3
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "X_COORD"
            ' Like every entry, X_COORD and Y_COORD each hold one byte under the &HFF mask, at
            ' &H1F4 and &H1F5.
            .FullAddress = &H1F4
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "Y_COORD"
            .FullAddress = &H1F5
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_11_10"
            ' Nine LOT_ID entries fill &H1F6 through &H1FE, one address each, so together they
            ' hold nine bytes. Their names are kept as written, and their addresses still rise by
            ' one each step.
            .FullAddress = &H1F6
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_10_09"
            .FullAddress = &H1F7
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_09_08"
            .FullAddress = &H1F8
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_07_06"
            .FullAddress = &H1F9
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_06_05"
            .FullAddress = &H1FA
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_05_04"
            .FullAddress = &H1FB
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_03_02"
            .FullAddress = &H1FC
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_02_01"
            .FullAddress = &H1FD
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "LOT_ID_01_00"
            .FullAddress = &H1FE
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        lstModuleRegs.Add(objReg)

        objReg = New BadgerRegister
        With objReg
            .FTrim = 0
            .No_Doc = 1
            .Sec_Lock_Access = 1
            .BitsUsedMask = &HFF
            .RegisterValue = &H0
            .Name = "MFG_ID_SPARE"
            ' MFG_ID_SPARE takes &H1FF, the last address in the &H1Fx block, and is the last entry
            ' appended. Any register added after it also comes last in list order.
            .FullAddress = &H1FF
            .Type = "5"
            .ReadWriteAttribute = "1"
        End With
        ' The list is returned exactly as built, with no sorting or copying, so its order is the
        ' order of these Add calls.
        lstModuleRegs.Add(objReg)


        ' The list holds 26 registers, and that count becomes the progress bar Maximum in
        ' ReadRegistersRevId.
        Return lstModuleRegs

    End Function    'GetRegisters
End Class   'clsREVIDRegisters
