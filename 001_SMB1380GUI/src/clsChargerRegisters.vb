''' <summary>
''' Static register table for the charger. Each entry describes one 8-bit register by its address,
''' its used-bit mask and its group and access codes. No chip access happens here.
''' </summary>
Public Class clsChargerRegisters
    ''' <summary>
    ''' Builds and returns the whole map: 406 entries, one per register.
    ''' </summary>
    Public Function GetRegisters() As List(Of BadgerRegister)
        ' A new list and new entries are built on every call. A caller that changes RegisterValue
        ' on its copy does not affect the list returned by any other call.
        Dim Registers As New List(Of BadgerRegister)
        ' Element only holds the entry being built. Each assignment below creates a new instance
        ' before Add, so reassigning Element never changes an entry already in the list.
        Dim Element As BadgerRegister

        ' Every entry starts with RegisterValue 0. This list holds no values read from the chip.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 4100, .Type = "0", .ReadWriteAttribute = "0"}
        ' Entries are appended in the order written, so a list index follows this file and not the
        ' address. PERPH_TYPE at 4100 is index 0, but INT_RT_STS at 4112 becomes index 11 although
        ' it is 12 above 4100, because 4111 (&H100F) has no entry. Working out a position from an
        ' address therefore lands on the wrong entry as soon as a gap has been passed.
        Registers.Add(Element)
        ' PERPH_TYPE and PERPH_SUBTYPE sit at offsets &H04 and &H05 of their block. The block base
        ' is the address with its low byte cleared, and the offset is the low byte: 4101 And
        ' &HFF00 = 4096 (&H1000), 4101 And &HFF = 5. Every block repeats this pair with mask &HFF,
        ' Type "0", access "0" and all three flags 0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 4101, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' BATTERY_CHARGER_STATUS_1 to _8 occupy 4102 to 4110 (&H1006 to &H100E), with CHG_OPTION
        ' at 4104 among them, so the numbering does not follow the address order.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_1", .FullAddress = 4102, .Type = "0", .ReadWriteAttribute = "0"}
        ' Type and ReadWriteAttribute are given as digit strings rather than numbers. Across the
        ' list Type takes "0", "1", "3", "4", "5", "6" and "7", never "2", and ReadWriteAttribute
        ' takes only "0", "1" or "2".
        Registers.Add(Element)
        ' Every Type "0" entry carries ReadWriteAttribute "0" with Ftrim, No_Doc and
        ' Sec_Lock_Access all 0. The only other entries with access "0" are INT_RT_STS,
        ' INT_SET_TYPE, both INT_POLARITY entries, INT_LATCHED_STS and INT_PENDING_STS in each
        ' Type "1" group.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_2", .FullAddress = 4103, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' &H80 is 1000 0000b, so only bit 7 of CHG_OPTION is marked as used.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "CHG_OPTION", .FullAddress = 4104, .Type = "0", .ReadWriteAttribute = "0"}
        ' As a worked case for mask &H80, &HC5 And &H80 = &H80 and &H45 And &H80 = 0. INT_TEST1 in
        ' every block and SAMPLE_EDGE at 3654 are the other entries that use this single top-bit
        ' mask.
        Registers.Add(Element)
        ' From here the status numbering is offset by one. STATUS_n for n from 3 to 8 sits at 4102
        ' + n, while STATUS_1 and STATUS_2 sit at 4101 + n. For example, STATUS_8 is 4102 + 8 =
        ' 4110 and STATUS_2 is 4101 + 2 = 4103.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_3", .FullAddress = 4105, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_4", .FullAddress = 4106, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_5", .FullAddress = 4107, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_6", .FullAddress = 4108, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_7", .FullAddress = 4109, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BATTERY_CHARGER_STATUS_8", .FullAddress = 4110, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' Type "1" is used only for the INT_* registers in this list. This group starts at offset
        ' &H10 (4112 = &H1010).
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 4112, .Type = "1", .ReadWriteAttribute = "0"}
        ' Within every INT group the offsets from the block base are fixed: RT_STS &H10, SET_TYPE
        ' &H11, POLARITY_HIGH &H12, POLARITY_LOW &H13, LATCHED_CLR &H14, EN_SET &H15, EN_CLR &H16,
        ' LATCHED_STS &H18, PENDING_STS &H19, MID_SEL &H1A and PRIORITY &H1B. In the block at
        ' &H1600, for example, INT_PENDING_STS is &H1619 = 5632 + 25 = 5657, which matches its
        ' entry further down.
        Registers.Add(Element)
        ' INT_SET_TYPE and both INT_POLARITY entries keep access "0" in all six INT groups, the
        ' same code the status entries use. INT_EN_SET, INT_EN_CLR, INT_MID_SEL and INT_PRIORITY
        ' carry "1". The access code therefore comes from this field alone, and a name containing
        ' SET is no guide to it.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 4113, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' INT_POLARITY_HIGH and INT_POLARITY_LOW take offsets &H12 and &H13 in every block, with
        ' the mask of their own group. Here each keeps five bits: &HE6 And &H1F = &H06.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 4114, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 4115, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' ReadWriteAttribute "2" appears only on INT_LATCHED_CLR, STEP_CHG_SOC_VBATT_V_UPDATE,
        ' CMD_APSD, CMD_HVDCP_2, WDOG_RST and BARK_BITE_WDOG_PET. Everywhere else the value is "0"
        ' or "1".
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 4116, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' INT_EN_SET and INT_EN_CLR always share their block's group mask rather than a fixed
        ' width. In this block that is &H1F, so a byte of &HFF keeps &H1F (bits 0 to 4), and the
        ' same byte keeps &HF in the next block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 4117, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 4118, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Offset &H17 (4119) has no entry, in this block or any other. INT_EN_CLR at &H16 is
        ' followed directly by INT_LATCHED_STS at &H18.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 4120, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' The INT group masks by block are &H1F, &HF, &H3F, &HFF, &H7F and &HFF, giving 5, 4, 6,
        ' 8, 7 and 8 used bits for the blocks at &H1000, &H1100, &H1200, &H1300, &H1400 and
        ' &H1600. INT_MID_SEL and INT_PRIORITY are the only INT entries outside this pattern.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 4121, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' INT_MID_SEL always has mask &H3 and INT_PRIORITY always has mask &H1, in every block,
        ' whatever width the other INT_* masks of that block have.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 4122, .Type = "1", .ReadWriteAttribute = "1"}
        ' With these masks INT_MID_SEL holds a value from 0 to 3 in its two low bits, and
        ' INT_PRIORITY holds 0 or 1. For example, &H0E And &H3 = 2 and &H0E And &H1 = 0.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 4123, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The Type "3" entries start at offset &H40 (4160 = &H1040). Each block places them there.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_VBATT_V", .FullAddress = 4160, .Type = "3", .ReadWriteAttribute = "1"}
        ' Offsets &H1C to &H3F have no entry in this block or in any other block. The step from
        ' INT_PRIORITY at 4123 to this group at 4160 is therefore 37 addresses.
        Registers.Add(Element)
        ' This is one of the "2" access entries, sitting right after the value register it pairs
        ' with by name.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_VBATT_V_UPDATE", .FullAddress = 4161, .Type = "3", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' CHARGING_ENABLE_CMD and ALLOW_FAST_CHARGING_CMD use mask &H1, so only bit 0 counts: &H03
        ' And &H1 = 1 and &H02 And &H1 = 0. Nine of the fifteen Type "3" entries in the list are
        ' single-bit like these. The others are STEP_CHG_SOC_VBATT_V (&HFF), the two CMD_IL
        ' entries (&H3 and &HF), CMD_APSD (&H3), CMD_HVDCP_2 (&H7F) and WDOG_RST (&H0).
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "CHARGING_ENABLE_CMD", .FullAddress = 4162, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "ALLOW_FAST_CHARGING_CMD", .FullAddress = 4163, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Ftrim = 1 first appears here, on the Type "6" group that begins at offset &H50 (4176 =
        ' &H1050).
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHGR_CFG1", .FullAddress = 4176, .Type = "6", .ReadWriteAttribute = "1"}
        ' Across the whole list, Type "6" entries carry Ftrim = 1, with TR_SREFGEN_SPARE2 at 5368
        ' as the only Type "6" entry with Ftrim = 0. Type "5" entries also carry 1, except
        ' TR_OTG_SPARE_0 to _3. Types "0", "1", "3", "4" and "7" always carry Ftrim = 0.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHGR_CFG2", .FullAddress = 4177, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The Type "6" addresses of this block come in runs that each start on a multiple of 16:
        ' &H1050, &H1060, &H1070, &H1080, &H1090, &H10A0 and &H10B0. Unused addresses lie between
        ' the runs. For example, after 4180 (&H1054) the next entry is 4192 (&H1060), so 11
        ' addresses are skipped.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHARGER_ENABLE_CFG", .FullAddress = 4178, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HDF is 1101 1111b, so bit 5 is the only bit marked unused in this register.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HDF, .RegisterValue = &H0, .Name = "CFG", .FullAddress = 4179, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' This entry has the same Name, CFG, as the entry at 4179, so two entries in one block
        ' share a Name and differ in address and mask (&HDF there, &H7F here). FullAddress is
        ' distinct for every entry in the list, while Name is not. A search by Name that stops at
        ' the first match gets 4179.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "CFG", .FullAddress = 4180, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &H3F is 0011 1111b, bits 0 to 5, so a masked value ranges from 0 to 63.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "PRE_CHARGE_CURRENT_CFG", .FullAddress = 4192, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' FAST_CHARGE_CURRENT_CFG uses all eight bits, so a byte of &HA7 keeps &HA7. The
        ' PRE_CHARGE_CURRENT_CFG entry before it keeps only &HA7 And &H3F = &H27 from the same
        ' byte.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "FAST_CHARGE_CURRENT_CFG", .FullAddress = 4193, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &H7 keeps bits 0 to 2, giving values 0 to 7.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "CHARGE_CURRENT_TERMINATION_CFG", .FullAddress = 4194, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HF keeps bits 0 to 3, giving values 0 to 15. For example, &H5C And &HF = &HC (12), and
        ' the top nibble &H5 is dropped.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TCCC_CHARGE_CURRENT_TERMINATION_CFG", .FullAddress = 4195, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CHARGE_CURRENT_SOFTSTART_SETTING_CFG", .FullAddress = 4196, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The run at &H1070 (4208 to 4212) mixes widths. FLOAT_VOLTAGE_CFG uses all eight bits,
        ' AUTO_FLOAT_VOLTAGE_COMPENSATION_CFG uses three (&H7), and the three threshold entries
        ' after it use two each (&H3). The width therefore has to be read from each entry and
        ' cannot be taken from the run.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "FLOAT_VOLTAGE_CFG", .FullAddress = 4208, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "AUTO_FLOAT_VOLTAGE_COMPENSATION_CFG", .FullAddress = 4209, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CHARGE_INHIBIT_THRESHOLD_CFG", .FullAddress = 4210, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "RECHARGE_THRESHOLD_CFG", .FullAddress = 4211, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "PRE_TO_FAST_CHARGE_THRESHOLD_CFG", .FullAddress = 4212, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The masks here do not follow the similar names at &H1070. CHARGE_INHIBIT_THRESHOLD_CFG
        ' and RECHARGE_THRESHOLD_CFG use &H3, while FVC_CHARGE_INHIBIT_THRESHOLD_CFG uses &H3F and
        ' FVC_RECHARGE_THRESHOLD_CFG uses &HFF. A mask cannot be carried over from one entry to
        ' another by name.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "FVC_CHARGE_INHIBIT_THRESHOLD_CFG", .FullAddress = 4224, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "FVC_RECHARGE_THRESHOLD_CFG", .FullAddress = 4225, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "FVC_PRE_TO_FAST_CHARGE_THRESHOLD_CFG", .FullAddress = 4226, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "FVC_FULL_ON_THRESHOLD_CFG", .FullAddress = 4227, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "FVC_CC_MODE_GLITCH_FILTER_SEL_CFG", .FullAddress = 4228, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "FVC_TERMINATION_GLITCH_FILTER_SEL_CFG", .FullAddress = 4229, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &H3F keeps bits 0 to 5, so &HFF And &H3F = &H3F (63). The two JEITA_* entries after it
        ' use all eight bits.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "JEITA_EN_CFG", .FullAddress = 4240, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "JEITA_FVCOMP_CFG", .FullAddress = 4241, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "JEITA_CCCOMP_CFG", .FullAddress = 4242, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The three safety timer entries at &H10A0 to &H10A2 all use mask &H3, so each holds a
        ' value from 0 to 3 in its two low bits. For example, &H0E And &H3 = 2.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SAFETY_TIMER_ENABLE_CFG", .FullAddress = 4256, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "PRE_CHARGE_SAFETY_TIMER_CFG", .FullAddress = 4257, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "FAST_CHARGE_SAFETY_TIMER_CFG", .FullAddress = 4258, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The STEP_CHG_* run fills all 16 addresses from &H10B0 (4272) to &H10BF (4287) with no
        ' gap. It holds one mode entry, two timeout entries, four thresholds, five CURRENT_DELTA
        ' entries and four FV_DELTA entries: 1 + 2 + 4 + 5 + 4 = 16.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "STEP_CHG_MODE_CFG", .FullAddress = 4272, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_UPDATE_REQUEST_TIMEOUT_CFG", .FullAddress = 4273, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_UPDATE_FAIL_TIMEOUT_CFG", .FullAddress = 4274, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The four THRESHOLD registers share mask &H7F (bits 0 to 6, values 0 to 127). The
        ' CURRENT_DELTA and FV_DELTA registers that follow share mask &H3F.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_THRESHOLD1", .FullAddress = 4275, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The thresholds are numbered in address order, with THRESHOLDn at 4274 + n. Each keeps
        ' seven bits, so a byte of &H9A masks to &H1A because bit 7 falls outside &H7F.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_THRESHOLD2", .FullAddress = 4276, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_THRESHOLD3", .FullAddress = 4277, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "STEP_CHG_SOC_OR_BATT_V_THRESHOLD4", .FullAddress = 4278, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CURRENT_DELTAn sits at 4278 + n, so DELTA1 is 4279 and DELTA5 is 4283. There are five
        ' CURRENT_DELTA entries but only four thresholds and four FV_DELTA entries. Pairing the
        ' series by index leaves CURRENT_DELTA5 without an FV_DELTA or threshold partner.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_CURRENT_DELTA1", .FullAddress = 4279, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_CURRENT_DELTA2", .FullAddress = 4280, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_CURRENT_DELTA3", .FullAddress = 4281, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_CURRENT_DELTA4", .FullAddress = 4282, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_CURRENT_DELTA5", .FullAddress = 4283, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' FV_DELTAn sits at 4283 + n, so FV_DELTA1 at 4284 directly follows CURRENT_DELTA5 at
        ' 4283, and FV_DELTA4 is 4283 + 4 = 4287.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_FV_DELTA1", .FullAddress = 4284, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_FV_DELTA2", .FullAddress = 4285, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_FV_DELTA3", .FullAddress = 4286, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' STEP_CHG_FV_DELTA4 at 4287 (&H10BF) is the last Type "6" entry before the ENG_* run.
        ' &H10C0 follows directly, with no unused address between them.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "STEP_CHG_FV_DELTA4", .FullAddress = 4287, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' ENG_* entries carry No_Doc = 1 and Sec_Lock_Access = 1 together in every block where
        ' they appear. They sit at offset &HC0 (4288 = &H10C0).
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "ENG_CHARGING_CFG", .FullAddress = 4288, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' ENG_CHARGING_CFG keeps four bits (&HF) and ENG_SBQ_CFG1 keeps seven (&H7F), while the
        ' two RESERVE entries after them keep all eight. For example, &HFF And &H7F = &H7F and
        ' &HFF And &HF = &HF.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "ENG_SBQ_CFG1", .FullAddress = 4289, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SBQ_RESERVE1", .FullAddress = 4290, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SBQ_RESERVE2", .FullAddress = 4291, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' SEC_ACCESS is at offset &HD0 in every block (4304 = &H10D0) with Type "7" and mask &HFF.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 4304, .Type = "7", .ReadWriteAttribute = "1"}
        ' From offset &HC0 upward, every entry in every block carries No_Doc = 1, except the
        ' SEC_ACCESS entry at 4816. Below &HC0, every entry carries No_Doc = 0, except SAMPLE_EDGE
        ' and I2C_LOWI_OVERRIDE at &HE46 and &HE47. SEC_ACCESS keeps Sec_Lock_Access = 0 in all
        ' six blocks, unlike the PERPH_RESET_CTL entries after it.
        Registers.Add(Element)
        ' PERPH_RESET_CTL2, 3 and 4 always sit at offsets &HD9, &HDA and &HDB with masks &H1, &HF
        ' and &H1. That holds in all six blocks.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 4313, .Type = "7", .ReadWriteAttribute = "1"}
        ' Offsets &HD1 to &HD8 have no entry in any block. SEC_ACCESS at &HD0 is therefore
        ' followed directly by PERPH_RESET_CTL2 at &HD9, a step of 9 addresses (4304 to 4313
        ' here).
        Registers.Add(Element)
        ' &HF gives PERPH_RESET_CTL3 values from 0 to 15, while CTL2 and CTL4 on either side hold
        ' one bit each. For example, &H0B And &HF = &HB, but &H0B And &H1 = 1.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 4314, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 4315, .Type = "7", .ReadWriteAttribute = "1"}
        ' Offsets &HDC and &HDD have no entry in any block. The step from PERPH_RESET_CTL4 at &HDB
        ' to SPARE at &HDF is 4 addresses here (4315 to 4319), with 4316 to 4318 unused.
        Registers.Add(Element)
        ' SPARE is at offset &HDF (4319 = &H10DF) in each block with mask &H3 and Sec_Lock_Access
        ' = 0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 4319, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The Type "4" test group starts at offset &HE0 (4320 = &H10E0). INT_TEST1 has mask &H80
        ' (bit 7 only) in every block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 4320, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' INT_TEST_VAL carries the same mask as this block's INT_RT_STS (&H1F here). The list
        ' keeps the two equal in every block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 4321, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The two TM_SBQ_RESERVE entries take offsets &HE2 and &HE3 with the full mask. &HE4 to
        ' &HEF (4324 to 4335) have no entry here, so this block's test group is four entries long.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TM_SBQ_RESERVE1", .FullAddress = 4322, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TM_SBQ_RESERVE2", .FullAddress = 4323, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The Type "5" trim group starts at offset &HF0 (4336 = &H10F0). It runs to &HFF (4351),
        ' the last byte of the block.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SBQ_FLT_OFFSET", .FullAddress = 4336, .Type = "5", .ReadWriteAttribute = "1"}
        ' The 16 trim entries fill every address from 4336 to 4351 in order. Their masks run from
        ' &HF (four bits) to &H3F (six bits), and no trim entry in this block uses all eight bits.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SBQ_FLT_SCALE", .FullAddress = 4337, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The IOUTCS_CHGOS, IOUT_OFFSET and IOUT_GAIN series each have four entries in the order
        ' LINEAR_8X, LINEAR_1X, FULLON_8X, FULLON_1X, starting at 4338, 4342 and 4346. The first
        ' two series use &H1F and the GAIN series uses &H3F.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_8X_IOUTCS_CHGOS", .FullAddress = 4338, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_1X_IOUTCS_CHGOS", .FullAddress = 4339, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_8X_IOUTCS_CHGOS", .FullAddress = 4340, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_1X_IOUTCS_CHGOS", .FullAddress = 4341, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_8X_IOUT_OFFSET", .FullAddress = 4342, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_1X_IOUT_OFFSET", .FullAddress = 4343, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_8X_IOUT_OFFSET", .FullAddress = 4344, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_1X_IOUT_OFFSET", .FullAddress = 4345, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_8X_IOUT_GAIN", .FullAddress = 4346, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SBQ_LINEAR_1X_IOUT_GAIN", .FullAddress = 4347, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_8X_IOUT_GAIN", .FullAddress = 4348, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SBQ_FULLON_1X_IOUT_GAIN", .FullAddress = 4349, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_TERMINATION", .FullAddress = 4350, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TR_SBQ_BATLOW at 4351 (&H10FF) is the last entry of the first block. 4352 to 4355
        ' (&H1100 to &H1103) have no entry, so the next entry is the second block's PERPH_TYPE at
        ' &H1104.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SBQ_BATLOW", .FullAddress = 4351, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Second block: 4356 = &H1104. The same offsets as the first block apply, shifted by &H100
        ' (256).
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 4356, .Type = "0", .ReadWriteAttribute = "0"}
        ' As a worked case of the &H100 shift, INT_RT_STS here is 4112 + 256 = 4368 and SEC_ACCESS
        ' is 4304 + 256 = 4560, both matching the entries below. The names and masks inside each
        ' group still differ from one block to the next.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 4357, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' By name, these three bytes form one 24-bit field with the high byte (23_16) at the
        ' lowest address, 4358. The CHG_OUT_TEST series at 5091 runs in the opposite byte order.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "RID_CC_CONTROL_23_16", .FullAddress = 4358, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' Read together by address, the three RID_CC_CONTROL bytes combine most significant first.
        ' With &H01, &H02 and &H03 at 4358, 4359 and 4360, the 24-bit value is &H010203.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "RID_CC_CONTROL_15_8", .FullAddress = 4359, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "RID_CC_CONTROL_7_0", .FullAddress = 4360, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' OTG_STATUS at 4361 (&H1109) is the only Type "0" entry in the list whose mask is not
        ' &HFF. With &HF, a byte of &H3A keeps only &HA.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "OTG_STATUS", .FullAddress = 4361, .Type = "0", .ReadWriteAttribute = "0"}
        ' Offsets &H0A to &H0F (4362 to 4367) have no entry in this block, so INT_RT_STS follows
        ' at &H1110 after a gap of six addresses.
        Registers.Add(Element)
        ' In this block the INT_* masks are &HF (bits 0 to 3), and INT_TEST_VAL at 4577 matches.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 4368, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 4369, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 4370, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 4371, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' With the &HF group mask, &H1F And &HF = &HF, so bit 4 is dropped here although it is
        ' kept by the first block's INT_LATCHED_CLR, whose mask is &H1F.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 4372, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 4373, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 4374, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 4376, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 4377, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 4378, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 4379, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CMD_OTG is the only Type "3" entry in this block, at 4416 = &H1140.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "CMD_OTG", .FullAddress = 4416, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' This block's Type "6" entries start at 4433 = &H1151. Offset &H50 (4432) has no entry
        ' here.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "BAT_UVLO_THRESHOLD_CFG", .FullAddress = 4433, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &H7 keeps three bits, so &H0D And &H7 = 5. The three entries at 4433 to 4435 are this
        ' block's whole Type "6" set, and this block has no ENG_* entry at &HC0.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "OTG_CURRENT_LIMIT_CFG", .FullAddress = 4434, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "OTG_CFG", .FullAddress = 4435, .Type = "6", .ReadWriteAttribute = "1"}
        ' Between OTG_CFG at &H1153 and SEC_ACCESS at &H11D0 the block has no entries at all,
        ' which leaves 124 unused addresses (4436 to 4559).
        Registers.Add(Element)
        ' 4560 = &H11D0. It follows the same SEC_ACCESS, reset and SPARE layout as the first
        ' block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 4560, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 4569, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 4570, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 4571, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 4575, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 4576, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 4577, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TEST_EN_CFG and TM_OTG take offsets &HE2 and &HE3, the slots used by other TM_*
        ' registers in the other blocks.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TEST_EN_CFG", .FullAddress = 4578, .Type = "4", .ReadWriteAttribute = "1"}
        ' TEST_EN_CFG keeps five bits (&H1F) and TM_OTG keeps four (&HF). For example, &H3C And
        ' &H1F = &H1C and &H3C And &HF = &HC.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TM_OTG", .FullAddress = 4579, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Trim group for this block, from 4592 = &H11F0 to 4602 = &H11FA. Offsets &HFB to &HFF
        ' have no entry.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TR_SBQ_VDIODE_THRESHOLD", .FullAddress = 4592, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TR_SBQ_SOFT_ILIMIT holds a single bit. The widths in this trim group range from this one
        ' bit up to all eight bits in the two VCHG_BUFFER entries.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "TR_SBQ_SOFT_ILIMIT", .FullAddress = 4593, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HFF marks all eight bits used. TR_SBQ_VCHG_BUFFER_GAIN at 4601 has the same mask.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SBQ_VCHG_BUFFER_OFFSET", .FullAddress = 4594, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Every *_OFFSET entry in this trim group except TR_SBQ_VCHG_BUFFER_OFFSET uses &H1F,
        ' giving values 0 to 31. TR_SBQ_IDISCHGCS_GAIN uses &H3F instead, so an offset and a gain
        ' of the same circuit name differ in width.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_OCP_OFFSET", .FullAddress = 4595, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_OTG_OFFSET", .FullAddress = 4596, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_ICL_1X_REF_OFFSET", .FullAddress = 4597, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_ICL_8X_REF_OFFSET", .FullAddress = 4598, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SBQ_IDISCHGCS_GAIN", .FullAddress = 4599, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_IDISCHGCS_OFFSET", .FullAddress = 4600, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SBQ_VCHG_BUFFER_GAIN", .FullAddress = 4601, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SBQ_BATN_OFFSET", .FullAddress = 4602, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Third block: 4612 = &H1204.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 4612, .Type = "0", .ReadWriteAttribute = "0"}
        ' This block has no status entries after PERPH_SUBTYPE. Offsets &H06 to &H0F (4614 to
        ' 4623) are all unused, so INT_RT_STS at &H1210 is the third entry of the block.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 4613, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' In this block the INT_* masks are &H3F (bits 0 to 5), and INT_TEST_VAL at 4833 matches.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 4624, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' &H3F keeps six bits here. Because &H7F And &H3F = &H3F, bit 6 lies outside the INT group
        ' in this block but inside it in the block at &H1400.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 4625, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 4626, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 4627, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 4628, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 4629, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 4630, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 4632, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 4633, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 4634, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 4635, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' SHIP_MODE is the only Type "3" entry in the whole list with Sec_Lock_Access = 1.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "SHIP_MODE", .FullAddress = 4672, .Type = "3", .ReadWriteAttribute = "1"}
        ' SHIP_MODE is also the only entry in this block's &H40 group. With mask &H1 its masked
        ' value is 0 or 1.
        Registers.Add(Element)
        ' This block's Type "6" entries start at offset &H50 (4688 = &H1250).
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "BATOCP_THRESHOLD_CFG", .FullAddress = 4688, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The Type "6" entries of this block come in three runs at &H1250, &H1260 and &H1270,
        ' holding three, three and four entries. Each run starts on a multiple of 16.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "BATOCP_INTRPT_DELAY_TMR_CFG", .FullAddress = 4689, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "BATOCP_RESET_TMR_CFG", .FullAddress = 4690, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "LOW_BATT_DETECT_EN_CFG", .FullAddress = 4704, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "LOW_BATT_THRESHOLD_CFG", .FullAddress = 4705, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' BAT_FET_CFG is one bit wide: &HFE And &H1 = 0 and &HFF And &H1 = 1.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "BAT_FET_CFG", .FullAddress = 4706, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "BAT_MISS_SRC_CFG", .FullAddress = 4720, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "BAT_MISS_ALG_OPTIONS_CFG", .FullAddress = 4721, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "BAT_MISS_PIN_GF_CFG", .FullAddress = 4722, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CFG_SMISC_BATID_THERM at 4723 (&H1273) ends the Type "6" runs below &HC0. The next
        ' entry, ENG_SMISC_DIETEMP, comes 77 addresses later at &H12C0.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CFG_SMISC_BATID_THERM", .FullAddress = 4723, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 4800 = &H12C0, the same ENG_* offset as in the first block.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "ENG_SMISC_DIETEMP", .FullAddress = 4800, .Type = "6", .ReadWriteAttribute = "1"}
        ' ENG_SMISC_DIETEMP shares its suffix with TR_SMISC_DIETEMP at 4857. The two differ in
        ' Type ("6" against "5") and in mask (&H3 against &HF).
        Registers.Add(Element)
        ' SEC_ACCESS at 4816 = &H12D0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 4816, .Type = "7", .ReadWriteAttribute = "1"}
        ' This SEC_ACCESS entry carries No_Doc = 0, while the SEC_ACCESS entries of the other five
        ' blocks carry No_Doc = 1. Its Ftrim, Sec_Lock_Access, mask, Type and access code match
        ' theirs.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 4825, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 4826, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 4827, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 4831, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Test group at 4832 = &H12E0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 4832, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 4833, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TM_SMISC at &HE2 is the last test entry here. &HE3 to &HEF have no entry, so the test
        ' group has three entries in this block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TM_SMISC", .FullAddress = 4834, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Trim group at 4848 = &H12F0 to 4857 = &H12F9.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TR_SMISC_DPDM_PU", .FullAddress = 4848, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The ten trim entries from 4848 to 4857 are consecutive, and their masks vary per entry
        ' from &H3 to &H7F. For example, &H7F on TR_SMISC_CRUDE_1P8V keeps &HC8 And &H7F = &H48,
        ' while &H3 on TR_SMISC_DPLUS_R keeps only 0 from the same byte.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "TR_SMISC_DPLUS_I", .FullAddress = 4849, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TR_SMISC_DPLUS_R", .FullAddress = 4850, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "TR_SMISC_DFP_ISRC", .FullAddress = 4851, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SMISC_STDBYOSC_MAIN", .FullAddress = 4852, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SMISC_STDBYOSC_TEMP", .FullAddress = 4853, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "TR_SMISC_RD_CC", .FullAddress = 4854, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SMISC_FMB_2P5UA", .FullAddress = 4855, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "TR_SMISC_CRUDE_1P8V", .FullAddress = 4856, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TR_SMISC_DIETEMP at &H12F9 ends the block. &H12FA to &H1303 have no entry, and the next
        ' block begins with PERPH_TYPE at &H1304.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SMISC_DIETEMP", .FullAddress = 4857, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Fourth block: 4868 = &H1304. Its status registers run up to &H0F (4879), so INT_RT_STS
        ' at 4880 follows with no gap.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 4868, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 4869, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' These status registers all use mask &HFF.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "USBIN_INPUT_STATUS", .FullAddress = 4870, .Type = "0", .ReadWriteAttribute = "0"}
        ' The ten status entries here fill offsets &H06 to &H0F, the most of any block. The first
        ' block has nine entries in that range if CHG_OPTION is counted, and the block at &H1600
        ' has seven.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "APSD_STATUS", .FullAddress = 4871, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "APSD_RESULT_STATUS", .FullAddress = 4872, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "QC_CHANGE_STATUS", .FullAddress = 4873, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "QC_PULSE_COUNT_STATUS", .FullAddress = 4874, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' TYPE_C_STATUS_1 to _5 take 4875 to 4879, so TYPE_C_STATUS_n is at 4874 + n. For example,
        ' TYPE_C_STATUS_5 is 4874 + 5 = 4879 (&H130F).
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_STATUS_1", .FullAddress = 4875, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_STATUS_2", .FullAddress = 4876, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_STATUS_3", .FullAddress = 4877, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_STATUS_4", .FullAddress = 4878, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_STATUS_5", .FullAddress = 4879, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' In this block the INT_* masks are &HFF (all eight bits), and INT_TEST_VAL at 5089
        ' matches.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 4880, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 4881, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 4882, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 4883, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' With the group mask &HFF no bit is excluded, so &HA5 And &HFF stays &HA5. In the &H1F
        ' group of the first block, the same byte keeps only &H05.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 4884, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 4885, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 4886, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 4888, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 4889, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 4890, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 4891, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CMD_IL at 4928 = &H1340 has mask &H3. The entry of the same name at 5184 has mask &HF,
        ' so masks must be looked up by address, not by name.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CMD_IL", .FullAddress = 4928, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CMD_APSD and CMD_HVDCP_2 are Type "3" entries with access "2". Offset &H42 (4930) has no
        ' entry.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CMD_APSD", .FullAddress = 4929, .Type = "3", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' CMD_HVDCP_2 keeps seven bits. A byte with only bit 7 set masks to zero here, since &H80
        ' And &H7F = 0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "CMD_HVDCP_2", .FullAddress = 4931, .Type = "3", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' This block's Type "6" entries start at 4952 = &H1358 rather than at offset &H50.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_CFG", .FullAddress = 4952, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The four entries at 4952 to 4955 (&H1358 to &H135B) all use mask &HFF. Two of them carry
        ' an SMB2CHG_ prefix in their names and two do not, and no flag on the entries reflects
        ' that difference.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_CFG_2", .FullAddress = 4953, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SMB2CHG_USB_TYPE_C_CFG_3", .FullAddress = 4954, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SMB2CHG_USB_HVDCP_PULSE_COUNT_MAX", .FullAddress = 4955, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 4960 = &H1360. Offset &H61 (4961) has no entry.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "USBIN_ADAPTER_ALLOW_CFG", .FullAddress = 4960, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' From 4962 (&H1362) to 4969 (&H1369) the entries are consecutive, eight in all. &H136A to
        ' &H136F have no entry.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "USBIN_OPTIONS_1_CFG", .FullAddress = 4962, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "USBIN_OPTIONS_2_CFG", .FullAddress = 4963, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &H1F keeps five bits, so &H35 And &H1F = &H15.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TAPER_TIMER_SEL_CFG", .FullAddress = 4964, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "USBIN_LOAD_CFG", .FullAddress = 4965, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "USBIN_ICL_OPTIONS", .FullAddress = 4966, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_INTRPT_ENB", .FullAddress = 4967, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TYPE_C_INTRPT_ENB_SOFTWARE_CTRL", .FullAddress = 4968, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "USBIN_SOURCE_CHANGE_INTRPT_ENB", .FullAddress = 4969, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The USBIN_* entries here and the DCIN_* entries of the block at &H1400 sit at matching
        ' offsets one block (&H100) apart: ADAPTER_ALLOW_CFG &H60, LOAD_CFG &H65,
        ' CURRENT_LIMIT_CFG &H70, AICL_OPTIONS_CFG &H80 and AICL_REF_SEL_CFG &H81. For example,
        ' 4976 + 256 = 5232 for CURRENT_LIMIT_CFG. The masks match, except LOAD_CFG: &HFF here and
        ' &H1F there.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "USBIN_CURRENT_LIMIT_CFG", .FullAddress = 4976, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "USBIN_AICL_OPTIONS_CFG", .FullAddress = 4992, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "USBIN_AICL_REF_SEL_CFG", .FullAddress = 4993, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 5056 = &H13C0, the ENG_* offset used in the other blocks.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SCPATH_CFG", .FullAddress = 5056, .Type = "6", .ReadWriteAttribute = "1"}
        ' ENG_SCPATH_CFG is the only ENG_* entry in this block, and it uses all eight bits.
        Registers.Add(Element)
        ' SEC_ACCESS at 5072 = &H13D0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 5072, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 5081, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 5082, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 5083, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 5087, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Test group at 5088 = &H13E0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 5088, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 5089, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' In this block the test group fills every address from &H13E0 to &H13EF. It holds
        ' INT_TEST1, INT_TEST_VAL, TM_SCPATH_ISNS and the 13 CHG_OUT_TEST bytes: 3 + 13 = 16.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TM_SCPATH_ISNS", .FullAddress = 5090, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CHG_OUT_TEST_7_0 through CHG_OUT_TEST_103_96 occupy 13 consecutive addresses, 5091 to
        ' 5103 (&H13E3 to &H13EF). By name the lowest address holds the lowest bits.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_7_0", .FullAddress = 5091, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Read as one field, byte k of this series (k counting from 0 at 5091) sits at 5091 + k
        ' and covers bits 8k to 8k + 7. For example, CHG_OUT_TEST_47_40 has k = 5 and address
        ' 5096. Together the bytes give 12 × 8 + 4 = 100 usable bits.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_15_8", .FullAddress = 5092, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_23_16", .FullAddress = 5093, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_31_24", .FullAddress = 5094, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_39_32", .FullAddress = 5095, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_47_40", .FullAddress = 5096, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_55_48", .FullAddress = 5097, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_63_56", .FullAddress = 5098, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_71_64", .FullAddress = 5099, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_79_72", .FullAddress = 5100, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_87_80", .FullAddress = 5101, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_95_88", .FullAddress = 5102, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Mask &HF keeps only the low four bits of this byte, which are bits 96 to 99 of the
        ' combined field. The full-width bytes before it cover bits 0 to 95.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "CHG_OUT_TEST_103_96", .FullAddress = 5103, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Trim group at 5104 = &H13F0. Every TR_SCPATH_* entry here uses mask &H3F.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_8X_GAIN_CH1", .FullAddress = 5104, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The ICL trim entries do not follow one naming order. CH1 8X GAIN and OFFSET come first,
        ' then CH1 1X GAIN at 5106, CH2 GAIN at 5107, CH1 1X OFFSET at 5108 and CH2 OFFSET at
        ' 5109. Each has to be found by name or address rather than by its place in a pattern.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_8X_OFFSET_CH1", .FullAddress = 5105, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_1X_GAIN_CH1", .FullAddress = 5106, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_GAIN_CH2", .FullAddress = 5107, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_1X_OFFSET_CH1", .FullAddress = 5108, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_ICL_OFFSET_CH2", .FullAddress = 5109, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_OTG_SNS_OFFSET", .FullAddress = 5110, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SCPATH_OTG_SNS_GAIN", .FullAddress = 5111, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' These four are Type "5" but carry Ftrim = 0, unlike the other Type "5" entries in this
        ' block. Each uses mask &H1.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "TR_OTG_SPARE_0", .FullAddress = 5112, .Type = "5", .ReadWriteAttribute = "1"}
        ' The four TR_OTG_SPARE entries end this block at 5115 (&H13FB). &H13FC to &H1403 have no
        ' entry.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "TR_OTG_SPARE_1", .FullAddress = 5113, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "TR_OTG_SPARE_2", .FullAddress = 5114, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "TR_OTG_SPARE_3", .FullAddress = 5115, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Fifth block: 5124 = &H1404.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 5124, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 5125, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' This block has only two status entries, at &H06 and &H07. Offsets &H08 to &H0F (5128 to
        ' 5135) are unused.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DCIN_INPUT_STATUS", .FullAddress = 5126, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "WIPWR_STATUS", .FullAddress = 5127, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' In this block the INT_* masks are &H7F (bits 0 to 6), and INT_TEST_VAL at 5345 matches.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 5136, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' &H7F keeps bits 0 to 6, so &HC3 And &H7F = &H43.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 5137, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 5138, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 5139, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 5140, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 5141, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 5142, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 5144, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 5145, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 5146, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 5147, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' CMD_IL appears again, at 5184 = &H1440, with mask &HF.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "CMD_IL", .FullAddress = 5184, .Type = "3", .ReadWriteAttribute = "1"}
        ' CMD_IL at &H1440 is the only entry in this block's &H40 group. With the same byte &H0E,
        ' the CMD_IL at 4928 keeps &H2 (mask &H3) while this one keeps &HE (mask &HF).
        Registers.Add(Element)
        ' This block's Type "6" entries start at 5216 = &H1460.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "DCIN_ADAPTER_ALLOW_CFG", .FullAddress = 5216, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' DCIN_LOAD_CFG sits at &H1465, five addresses after DCIN_ADAPTER_ALLOW_CFG. &H1461 to
        ' &H1464 are unused in this block.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "DCIN_LOAD_CFG", .FullAddress = 5221, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DCIN_CURRENT_LIMIT_CFG", .FullAddress = 5232, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DCIN_AICL_OPTIONS_CFG", .FullAddress = 5248, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "DCIN_AICL_REF_SEL_CFG", .FullAddress = 5249, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' DCIN_ICL_START_CFG at &H1482 has no USBIN_* counterpart at &H1382 in the block before,
        ' where the &H80 run stops at &H1381.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "DCIN_ICL_START_CFG", .FullAddress = 5250, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The &H1490 run holds six entries, 5264 to 5269. The last four of them, ZIN_ICL_PT,
        ' ZIN_ICL_LV, ZIN_ICL_HV and WI_PWR_OPTIONS, use all eight bits.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "DIV2_EN_GF_TIME_CFG", .FullAddress = 5264, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "WIPWR_IRQ_TMR_CFG", .FullAddress = 5265, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ZIN_ICL_PT", .FullAddress = 5266, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ZIN_ICL_LV", .FullAddress = 5267, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ZIN_ICL_HV", .FullAddress = 5268, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "WI_PWR_OPTIONS", .FullAddress = 5269, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HC3 is 1100 0011b: bits 7, 6, 1 and 0 are used, bits 2 to 5 are not.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HC3, .RegisterValue = &H0, .Name = "ENG_SREFGEN_CFG1", .FullAddress = 5312, .Type = "6", .ReadWriteAttribute = "1"}
        ' As worked values for mask &HC3, &HFF And &HC3 = &HC3, and &H3C And &HC3 = 0 because &H3C
        ' sets only bits 2 to 5.
        Registers.Add(Element)
        ' SEC_ACCESS at 5328 = &H14D0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 5328, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 5337, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 5338, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 5339, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' SMB2CHG_DC_CLOCK_GATE at offset &HDE (5342 = &H14DE) is the only entry at that offset in
        ' any block. It sits between PERPH_RESET_CTL4 and SPARE.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "SMB2CHG_DC_CLOCK_GATE", .FullAddress = 5342, .Type = "7", .ReadWriteAttribute = "1"}
        ' Like the PERPH_RESET_CTL entries, SMB2CHG_DC_CLOCK_GATE carries No_Doc = 1,
        ' Sec_Lock_Access = 1 and a one-bit mask. SPARE right after it has Sec_Lock_Access = 0.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 5343, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 5344, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 5345, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TM_SREFGEN", .FullAddress = 5346, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Trim group at 5360 = &H14F0.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SREFGEN_BGTC", .FullAddress = 5360, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The trim group here runs from 5360 to 5368 without gaps, nine entries, but only the
        ' first eight are Type "5". Masks range from &HF on the V1V_OFF entries to &HFF on VPTAT,
        ' VTEMP, IZTC and both SPARE entries.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "TR_SREFGEN_REF_FINE_ADJ", .FullAddress = 5361, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SREFGEN_VPTAT", .FullAddress = 5362, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SREFGEN_VTEMP", .FullAddress = 5363, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SREFGEN_IZTC", .FullAddress = 5364, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SREFGEN_V1V_OFF1", .FullAddress = 5365, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SREFGEN_V1V_OFF2", .FullAddress = 5366, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TR_SREFGEN_SPARE1 is Type "5" with Ftrim = 1. It shares mask &HFF and the No_Doc and
        ' Sec_Lock_Access flags with the SPARE2 entry that follows.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SREFGEN_SPARE1", .FullAddress = 5367, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Type is set per entry and is not derived from the name prefix. This TR_* register is
        ' Type "6" with Ftrim 0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TR_SREFGEN_SPARE2", .FullAddress = 5368, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' After 5368 (&H14F8) the next address is 5632 = &H1600. No entries exist in the &H15xx
        ' range.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "REVISION1", .FullAddress = 5632, .Type = "0", .ReadWriteAttribute = "0"}
        ' REVISION1 to REVISION4 at &H1600 to &H1603 are the only entries at offsets &H00 to &H03
        ' in any block. In the other blocks the first entry is PERPH_TYPE at &H04.
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "REVISION2", .FullAddress = 5633, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "REVISION3", .FullAddress = 5634, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "REVISION4", .FullAddress = 5635, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' PERPH_TYPE at 5636 = &H1604 keeps the offset &H04 layout for this block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_TYPE", .FullAddress = 5636, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "PERPH_SUBTYPE", .FullAddress = 5637, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' The status registers run from &H06 to &H0C (5638 to 5644), all with mask &HFF.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TEMP_RANGE_STATUS", .FullAddress = 5638, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' The seven status entries end at WDOG_STATUS, 5644. Offsets &H0D to &H0F (5645 to 5647)
        ' are unused in this block.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ICL_STATUS", .FullAddress = 5639, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ADAPTER_5V_ICL_STATUS", .FullAddress = 5640, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ADAPTER_9V_ICL_STATUS", .FullAddress = 5641, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "AICL_STATUS", .FullAddress = 5642, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "POWER_PATH_STATUS", .FullAddress = 5643, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "WDOG_STATUS", .FullAddress = 5644, .Type = "0", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        ' In this block the INT_* masks are &HFF, and INT_TEST_VAL at 5857 matches.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_RT_STS", .FullAddress = 5648, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_SET_TYPE", .FullAddress = 5649, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_POLARITY_HIGH", .FullAddress = 5650, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_POLARITY_LOW", .FullAddress = 5651, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_LATCHED_CLR", .FullAddress = 5652, .Type = "1", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_EN_SET", .FullAddress = 5653, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_EN_CLR", .FullAddress = 5654, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_LATCHED_STS", .FullAddress = 5656, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_PENDING_STS", .FullAddress = 5657, .Type = "1", .ReadWriteAttribute = "0"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "INT_MID_SEL", .FullAddress = 5658, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "INT_PRIORITY", .FullAddress = 5659, .Type = "1", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' WDOG_RST carries mask &H0, so no bit is marked used and any byte masked with it is 0;
        ' for example, &HFF And &H0 = 0. It is one of two such entries, the other being
        ' TRACKING_VOLTAGE_SEL_CFG at 5764, and it also has access "2".
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H0, .RegisterValue = &H0, .Name = "WDOG_RST", .FullAddress = 5696, .Type = "3", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' This block's Type "3" entries run from 5696 = &H1640 to 5700 = &H1644.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "AFP_MODE", .FullAddress = 5697, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The five entries of this &H40 group are consecutive from &H1640 to &H1644. All of them
        ' except WDOG_RST use mask &H1, and two of the five, WDOG_RST and BARK_BITE_WDOG_PET, have
        ' access "2".
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "GSM_PA_ON_ADJ_EN", .FullAddress = 5698, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' BARK_BITE_WDOG_PET is a Type "3" entry with access "2" and mask &H1.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "BARK_BITE_WDOG_PET", .FullAddress = 5699, .Type = "3", .ReadWriteAttribute = "2"}
        Registers.Add(Element)
        ' PHYON_CMD at &H1644 and PHYON_CFG at &H1654 are 16 addresses apart. PHYON_CMD is Type
        ' "3" with mask &H1, and PHYON_CFG is Type "6" with mask &H3.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PHYON_CMD", .FullAddress = 5700, .Type = "3", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' This block's Type "6" entries start at 5713 = &H1651. Offset &H50 has no entry.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "WD_CFG", .FullAddress = 5713, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "MISC_CFG", .FullAddress = 5714, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SNARL_BARK_BITE_WD_CFG", .FullAddress = 5715, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "PHYON_CFG", .FullAddress = 5716, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The _7_0 suffix does not mean eight used bits here. Mask &HF keeps four bits, so &H9C
        ' And &HF = &HC, and no other CHGR_TRIM_OPTIONS entry exists in the list.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "CHGR_TRIM_OPTIONS_7_0", .FullAddress = 5717, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "CH_OV_OPTION_CFG", .FullAddress = 5718, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' AICL_CFG and the two AICL_RERUN entries form the run from &H1660 to &H1662. AICL_CFG
        ' keeps three bits (&H7), and each RERUN entry keeps two (&H3).
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "AICL_CFG", .FullAddress = 5728, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "AICL_RERUN_TIME_CFG", .FullAddress = 5729, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "AICL_RERUN_TEMP_TIME_CFG", .FullAddress = 5730, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' THERMREG_SRC_CFG at &H1670 opens a run of seven consecutive entries up to &H1676. The
        ' six TREG_* entries after it all use &H3, in INC/DEC pairs for DIE_CMP, DIE_ADC and
        ' SKIN_ADC.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "THERMREG_SRC_CFG", .FullAddress = 5744, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_DIE_CMP_INC_CYCLE_TIME_CFG", .FullAddress = 5745, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_DIE_CMP_DEC_CYCLE_TIME_CFG", .FullAddress = 5746, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_DIE_ADC_INC_CYCLE_TIME_CFG", .FullAddress = 5747, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_DIE_ADC_DEC_CYCLE_TIME_CFG", .FullAddress = 5748, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_SKIN_ADC_INC_CYCLE_TIME_CFG", .FullAddress = 5749, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "TREG_SKIN_ADC_DEC_CYCLE_TIME_CFG", .FullAddress = 5750, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 5760 = &H1680.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "BUCK_OPTIONS_CFG", .FullAddress = 5760, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "ICL_SOFTSTART_RATE_CFG", .FullAddress = 5761, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "ICL_SOFTSTOP_RATE_CFG", .FullAddress = 5762, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "VSYS_MIN_SEL_CFG", .FullAddress = 5763, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Like WDOG_RST, TRACKING_VOLTAGE_SEL_CFG has mask &H0, but it keeps access "1" and Ftrim
        ' = 1. With no bit marked used, &H5A And &H0 = 0.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H0, .RegisterValue = &H0, .Name = "TRACKING_VOLTAGE_SEL_CFG", .FullAddress = 5764, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 5776 = &H1690.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "STAT_IRQ_PULSING_EN_CFG", .FullAddress = 5776, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "LBC_EN_CFG", .FullAddress = 5777, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' LBC_PERIOD_CFG and LBC_DUTY_CYCLE_CFG both keep three bits (values 0 to 7), while
        ' LBC_EN_CFG before them keeps two. The run at &H1690 ends with SYSOK_CFG at &H1694.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "LBC_PERIOD_CFG", .FullAddress = 5778, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "LBC_DUTY_CYCLE_CFG", .FullAddress = 5779, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3F, .RegisterValue = &H0, .Name = "SYSOK_CFG", .FullAddress = 5780, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' 5792 = &H16A0.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "CUST_SDCDC_CLK_CFG", .FullAddress = 5792, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The three CUST_SDCDC_* entries at &H16A0 to &H16A2 are the last Type "6" entries below
        ' &HC0 in this block. &H16A3 to &H16BF are unused.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CUST_SDCDC_ILIMIT_CFG", .FullAddress = 5793, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "CUST_SDCDC_OTG_REF", .FullAddress = 5794, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' ENG_SDCDC_CFG1 to CFG8 and the SELECT entry occupy 5824 to 5832 (&H16C0 to &H16C8). All
        ' carry No_Doc and Sec_Lock_Access = 1.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG1", .FullAddress = 5824, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG2", .FullAddress = 5825, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' ENG_SDCDC_CFGn sits at 5823 + n, so CFG8 is 5823 + 8 = 5831, and the SELECT entry
        ' follows at 5832.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG3", .FullAddress = 5826, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HFE is 1111 1110b, so bit 0 is the only bit marked unused.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFE, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG4", .FullAddress = 5827, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG5", .FullAddress = 5828, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG6", .FullAddress = 5829, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG7", .FullAddress = 5830, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ENG_SDCDC_CFG8", .FullAddress = 5831, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' &HC1 is 1100 0001b: bits 7, 6 and 0 are used.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HC1, .RegisterValue = &H0, .Name = "ENG_SDCDC_1381_SELECT_CFG", .FullAddress = 5832, .Type = "6", .ReadWriteAttribute = "1"}
        ' As worked values for mask &HC1, &HFF And &HC1 = &HC1, and &H7F And &HC1 = &H41 because
        ' bit 7 is clear in &H7F. The nine ENG_* entries here are the most of any block.
        Registers.Add(Element)
        ' SEC_ACCESS at 5840 = &H16D0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "SEC_ACCESS", .FullAddress = 5840, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL2", .FullAddress = 5849, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL3", .FullAddress = 5850, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "PERPH_RESET_CTL4", .FullAddress = 5851, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = &H3, .RegisterValue = &H0, .Name = "SPARE", .FullAddress = 5855, .Type = "7", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Test group at 5856 = &H16E0. It runs to TM_SDCDC_1 at 5866 = &H16EA.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "INT_TEST1", .FullAddress = 5856, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "INT_TEST_VAL", .FullAddress = 5857, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' ATEST*_SEL, DTEST*_SEL and DTEST_SEL_EXT all use the full mask &HFF.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ATEST1_SEL", .FullAddress = 5858, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The test group of this block holds INT_TEST1, INT_TEST_VAL, ATEST1_SEL, ATEST2_SEL, four
        ' DTEST*_SEL entries, DTEST_SEL_EXT and two TM_SDCDC entries. That is eleven entries from
        ' &H16E0 to &H16EA, the second longest test group after the one at &H13E0.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "ATEST2_SEL", .FullAddress = 5859, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DTEST1_SEL", .FullAddress = 5860, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DTEST2_SEL", .FullAddress = 5861, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DTEST3_SEL", .FullAddress = 5862, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DTEST4_SEL", .FullAddress = 5863, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "DTEST_SEL_EXT", .FullAddress = 5864, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TM_SDCDC_0 keeps all eight bits and TM_SDCDC_1 keeps four. &H16EB to &H16EF have no
        ' entry.
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HFF, .RegisterValue = &H0, .Name = "TM_SDCDC_0", .FullAddress = 5865, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TM_SDCDC_1", .FullAddress = 5866, .Type = "4", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Trim group at 5872 = &H16F0. It runs to 5885 = &H16FD, the highest address in the list.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_HS_CBC_ILIMIT_P1", .FullAddress = 5872, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Most trim entries here come as _P1/_P2 or _PH1/_PH2 pairs at consecutive addresses with
        ' equal masks; for example, RAMPGAIN_P1 and _P2 at 5874 and 5875 both use &H1F.
        ' TR_SDCDC_BUCK_OSC at 5880 is the only unpaired Type "5" entry in this group.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_HS_CBC_ILIMIT_P2", .FullAddress = 5873, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_RAMPGAIN_P1", .FullAddress = 5874, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_RAMPGAIN_P2", .FullAddress = 5875, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SDCDC_SLOPE_CAP_P1", .FullAddress = 5876, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SDCDC_SLOPE_CAP_P2", .FullAddress = 5877, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "TR_SDCDC_ZEROCROSS_P1", .FullAddress = 5878, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7, .RegisterValue = &H0, .Name = "TR_SDCDC_ZEROCROSS_P2", .FullAddress = 5879, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SDCDC_BUCK_OSC", .FullAddress = 5880, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_PWM_COMP_OFFSET_P1", .FullAddress = 5881, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "TR_SDCDC_PWM_COMP_OFFSET_P2", .FullAddress = 5882, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SDCDC_RAMP_OFFSET_PH1", .FullAddress = 5883, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "TR_SDCDC_RAMP_OFFSET_PH2", .FullAddress = 5884, .Type = "5", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' TR_SDCDC_SPARE_OTG ends the block at &H16FD. It is Type "6", not "5", although it sits
        ' in the trim range and keeps Ftrim = 1. &H16FE and &H16FF are unused.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H7F, .RegisterValue = &H0, .Name = "TR_SDCDC_SPARE_OTG", .FullAddress = 5885, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' These four entries at 3652 to 3655 (&HE44 to &HE47) come after 5885, so the list is
        ' ascending by address only up to the previous entry.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = &H1F, .RegisterValue = &H0, .Name = "I2C_SID", .FullAddress = 3652, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' I2C_SID keeps five bits (&H1F) and PMIC_SID keeps four (&HF), so &H37 And &H1F = &H17
        ' and &H37 And &HF = &H7. Together with SAMPLE_EDGE, I2C_LOWI_OVERRIDE and SHIP_MODE, they
        ' are the only entries below offset &HC0 that carry Sec_Lock_Access = 1.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = &HF, .RegisterValue = &H0, .Name = "PMIC_SID", .FullAddress = 3653, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' Unlike I2C_SID and PMIC_SID before it, this entry has No_Doc = 1. Mask &H80 marks only
        ' bit 7 as used.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H80, .RegisterValue = &H0, .Name = "SAMPLE_EDGE", .FullAddress = 3654, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' I2C_LOWI_OVERRIDE at 3655 is the last entry added, so the final element of the list is
        ' not its highest address. Taking the last element as the top of the map would give 3655
        ' rather than 5885.
        Element = New BadgerRegister() With {.Ftrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = &H1, .RegisterValue = &H0, .Name = "I2C_LOWI_OVERRIDE", .FullAddress = 3655, .Type = "6", .ReadWriteAttribute = "1"}
        Registers.Add(Element)
        ' The list returned is never empty and holds no Nothing entries. Every entry is built with
        ' all fields set.
        Return Registers
    End Function

End Class
