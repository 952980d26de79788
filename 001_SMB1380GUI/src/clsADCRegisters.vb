''' <summary>
''' Builds an in-memory table of register descriptors that cover two address blocks, 0x3600–0x36F7
''' and 0x3700–0x37E3. The single method creates one BadgerRegister per register, sets its address,
''' name, bit mask, type code, read/write code and three 0/1 flags, and appends it to a list that it
''' returns. It keeps no state between calls and reads nothing from hardware. Every RegisterValue
''' starts at 0, so any live values must be filled in by whoever receives the list. Several names
''' occur in both blocks, so only FullAddress tells those entries apart.
''' </summary>
Public Class clsADCRegisters

    ''' <summary>
    ''' Returns 104 entries, appended in the order the statements below run. That order rises by
    ''' FullAddress from start to end. New entries should be placed where their address falls so the
    ''' returned list stays sorted by address.
    ''' </summary>
    Public Function GetRegisters() As List(Of BadgerRegister)

        ' A new list and new register objects are made on every call. Changing RegisterValue in
        ' one returned list therefore leaves lists from other calls unchanged.
        Dim tmpListOfRegisters As New List(Of BadgerRegister)
        ' Reg is only a scratch reference. Each New BadgerRegister makes a fresh object, and the
        ' list keeps the one already added, so pointing Reg at the next entry never changes
        ' earlier ones.
        Dim Reg As BadgerRegister
        '0x3600     REVISION1                РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION1", .FullAddress = 13824, .Type = "0", .ReadWriteAttribute = "0"}
        ' FullAddress is written in decimal while the comments give hex. For example, 0x3600 =
        ' 0x36 * 256 + 0x00 = 54 * 256 = 13824, and each later register in the block adds its low
        ' byte, so 0x3605 = 13824 + 5 = 13829. When adding a register, convert its hex address the
        ' same way. The RO tag in the comment above goes with ReadWriteAttribute "0".
        tmpListOfRegisters.Add(Reg)
        '0x3601     REVISION2                РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION2", .FullAddress = 13825, .Type = "0", .ReadWriteAttribute = "0"}
        ' The identification entries from 0x3600 to 0x3605 all share one pattern: Type "0", No_Doc
        ' 1, other flags 0, mask 255 (all eight bits) and read-only "0".
        tmpListOfRegisters.Add(Reg)
        '0x3602     REVISION3                РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION3", .FullAddress = 13826, .Type = "0", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)
        '0x3603     REVISION4                РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION4", .FullAddress = 13827, .Type = "0", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)
        '0x3604     PERPH_TYPE               РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "PERPH_TYPE", .FullAddress = 13828, .Type = "0", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)
        '0x3605     PERPH_SUBTYPE    РегHWNo0         0               0           0       RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "PERPH_SUBTYPE", .FullAddress = 13829, .Type = "0", .ReadWriteAttribute = "0"}
        ' PERPH_SUBTYPE at 13829 ends the run of entries with No_Doc set. From SW_CH_CONV on,
        ' No_Doc is 0 until the test, reset and trim entries further down.
        tmpListOfRegisters.Add(Reg)

        '0x3606     SW_CH_CONV               РегHWNo         0               0       0           0   RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "SW_CH_CONV", .FullAddress = 13830, .Type = "0", .ReadWriteAttribute = "0"}
        ' The three flags are set with numeric literals 0 or 1, while Type and ReadWriteAttribute
        ' are set with string literals. A check on those two must therefore compare against "1",
        ' not the number 1.
        tmpListOfRegisters.Add(Reg)

        '0x3607     MBG_ERR                  РегHWNo         0               0       0           0   RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "MBG_ERR", .FullAddress = 13831, .Type = "0", .ReadWriteAttribute = "0"}
        ' MBG_ERR has mask 1, so only bit 0 counts. A raw byte of 0xFF gives 0xFF And 1 = 1 under
        ' this mask.
        tmpListOfRegisters.Add(Reg)

        '0x3610     INT_RT_STS                РегHWNo         0               0       0           0   RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_RT_STS", .FullAddress = 13840, .Type = "1", .ReadWriteAttribute = "0"}
        ' INT_RT_STS at 0x3610 = 13824 + 16 = 13840 opens the group of entries with Type "1". That
        ' group runs to INT_PRIORITY at 13851, and every entry in it uses mask 1 except
        ' INT_MID_SEL.
        tmpListOfRegisters.Add(Reg)

        '0x3611    INT_SET_TYPE             РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_SET_TYPE", .FullAddress = 13841, .Type = "1", .ReadWriteAttribute = "1"}
        ' INT_SET_TYPE is the first read/write entry in this group. Its R/W tag in the comment
        ' goes with ReadWriteAttribute "1".
        tmpListOfRegisters.Add(Reg)

        '0x3612     INT_POLARITY_HIGH    РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_POLARITY_HIGH", .FullAddress = 13842, .Type = "1", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        '0x3613     INT_POLARITY_LOW     РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_POLARITY_LOW", .FullAddress = 13843, .Type = "1", .ReadWriteAttribute = "1"}
        ' INT_POLARITY_HIGH and INT_POLARITY_LOW sit at consecutive addresses 13842 and 13843 with
        ' identical settings, so only Name and FullAddress differ between them.
        tmpListOfRegisters.Add(Reg)

        '0x3614     INT_LATCHED_CLR   РегHWNo         0               0       0           0   O
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_LATCHED_CLR", .FullAddress = 13844, .Type = "1", .ReadWriteAttribute = "2"}
        ' INT_LATCHED_CLR is the only entry in the whole table with ReadWriteAttribute "2". It
        ' goes with the tag O in the comment above, rather than RO or R/W.
        tmpListOfRegisters.Add(Reg)

        '0x3615     INT_EN_SET             РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_EN_SET", .FullAddress = 13845, .Type = "1", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        '0x3616     INT_EN_CLR             РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_EN_CLR", .FullAddress = 13846, .Type = "1", .ReadWriteAttribute = "1"}
        ' INT_EN_SET and INT_EN_CLR both use ReadWriteAttribute "1" and mask 1 at 13845 and 13846.
        tmpListOfRegisters.Add(Reg)

        '0x3618     INT_LATCHED_STS             РегHWNo         0               0       0           0   R/Wб    если тип прерывания задан по уровню, обновление происходит по положительному фронту clk
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_LATCHED_STS", .FullAddress = 13848, .Type = "1", .ReadWriteAttribute = "0"}
        ' The address jumps from 13846 (0x3616) to 13848 (0x3618), so 0x3617 has no entry. A
        ' lookup of 13847 finds nothing in this list.
        tmpListOfRegisters.Add(Reg)

        '0x3619     INT_PENDING_STS             РегHWNo         0               0       0           0   RO
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_PENDING_STS", .FullAddress = 13849, .Type = "1", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        '0x361A     INT_MID_SEL             РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 3, .RegisterValue = 0, .Name = "INT_MID_SEL", .FullAddress = 13850, .Type = "1", .ReadWriteAttribute = "1"}
        ' INT_MID_SEL has mask 3 (binary 11), so bits 0 and 1 count and the masked value lies
        ' between 0 and 3. For example, 0x06 And 3 = 2.
        tmpListOfRegisters.Add(Reg)

        '0x361B     INT_PRIORITY             РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_PRIORITY", .FullAddress = 13851, .Type = "1", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        '0x3646     EN_CTL                 РегHWNo         0               0       0           0   R/W
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 128, .RegisterValue = 0, .Name = "EN_CTL", .FullAddress = 13894, .Type = "3", .ReadWriteAttribute = "1"}
        ' EN_CTL, at 0x3646 = 13824 + 70 = 13894, is the only entry with Type "3". Its mask 128
        ' keeps only bit 7: 0x80 And 128 = 128, while 0x7F And 128 = 0.
        tmpListOfRegisters.Add(Reg)

        'CONV_REQ at 0x3651
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CONV_REQ", .FullAddress = 13905, .Type = "6", .ReadWriteAttribute = "1"}
        ' CONV_REQ at 0x3651 = 13824 + 81 = 13905 opens the Type "6" entries of the first block.
        ' They run through the channel readback pairs up to 0x3675.
        tmpListOfRegisters.Add(Reg)

        'HWTRIG_CONV_CH_EN at 0x3652
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "HWTRIG_CONV_CH_EN", .FullAddress = 13906, .Type = "6", .ReadWriteAttribute = "1"}
        ' HWTRIG_CONV_CH_EN is the only entry of the 0x36xx block with FTrim 1. It also has No_Doc
        ' and Sec_Lock_Access set, so all three of its flags are 1.
        tmpListOfRegisters.Add(Reg)

        'HW_SETTLE_DELAY at 0x3653
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 15, .RegisterValue = 0, .Name = "HW_SETTLE_DELAY", .FullAddress = 13907, .Type = "6", .ReadWriteAttribute = "1"}
        ' HW_SETTLE_DELAY has mask 15, so the low four bits count and the masked value ranges from
        ' 0 to 15. For example, 0x3C And 15 = 12.
        tmpListOfRegisters.Add(Reg)

        'LONG_HW_SETTLE_DLY_EN at 0x3654
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "LONG_HW_SETTLE_DLY_EN", .FullAddress = 13908, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'LONG_HW_SETTLE_DLY at 0x3655
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "LONG_HW_SETTLE_DLY", .FullAddress = 13909, .Type = "6", .ReadWriteAttribute = "1"}
        ' LONG_HW_SETTLE_DLY has mask 7, so three bits count, giving 0 to 7. Its neighbour
        ' LONG_HW_SETTLE_DLY_EN at 13908 keeps all eight bits with mask 255.
        tmpListOfRegisters.Add(Reg)

        'ADC_BUF_CH at 0x3656
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "ADC_BUF_CH", .FullAddress = 13910, .Type = "6", .ReadWriteAttribute = "1"}
        ' ADC_BUF_CH, ADC_AAF_CH and ADC_DATA_RDBK have both No_Doc and Sec_Lock_Access set but
        ' FTrim 0. That combination is shared by the test, reset and writable trim entries below.
        tmpListOfRegisters.Add(Reg)

        'ADC_AAF_CH at 0x3657
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "ADC_AAF_CH", .FullAddress = 13911, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'ADC_DATA_RDBK at 0x3658
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 128, .RegisterValue = 0, .Name = "ADC_DATA_RDBK", .FullAddress = 13912, .Type = "6", .ReadWriteAttribute = "1"}
        ' ADC_DATA_RDBK uses mask 128 like EN_CTL, so only bit 7 counts even though all three of
        ' its neighbours use 255.
        tmpListOfRegisters.Add(Reg)

        'CH1_ADC_LO at 0x3660
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH1_ADC_LO", .FullAddress = 13920, .Type = "6", .ReadWriteAttribute = "0"}
        ' CH1_ADC_LO starts eight read-only LO/HI pairs, with LO at the lower address and HI at
        ' the next one. CH1 uses 13920 and 13921, and both keep all eight bits.
        tmpListOfRegisters.Add(Reg)

        'CH1_ADC_HI at 0x3661
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH1_ADC_HI", .FullAddress = 13921, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH2_ADC_LO at 0x3662
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH2_ADC_LO", .FullAddress = 13922, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH2_ADC_HI at 0x3663
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH2_ADC_HI", .FullAddress = 13923, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH3_ADC_LO at 0x3664
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH3_ADC_LO", .FullAddress = 13924, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH3_ADC_HI at 0x3665
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH3_ADC_HI", .FullAddress = 13925, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH4_ADC_LO at 0x3666
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH4_ADC_LO", .FullAddress = 13926, .Type = "6", .ReadWriteAttribute = "0"}
        ' CH4_ADC_LO at 0x3666 = 13926 and CH4_ADC_HI at 13927 follow the same step of one per
        ' register as the pairs before them.
        tmpListOfRegisters.Add(Reg)

        'CH4_ADC_HI at 0x3667
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH4_ADC_HI", .FullAddress = 13927, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH5_ADC_LO at 0x3668
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH5_ADC_LO", .FullAddress = 13928, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH5_ADC_HI at 0x3669
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH5_ADC_HI", .FullAddress = 13929, .Type = "6", .ReadWriteAttribute = "0"}
        ' CH5_ADC_HI at 0x3669 = 13929 is the last address before a gap. The next entry is at
        ' 0x3670, not 0x366A.
        tmpListOfRegisters.Add(Reg)

        'CH6_ADC_LO at 0x3670
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH6_ADC_LO", .FullAddress = 13936, .Type = "6", .ReadWriteAttribute = "0"}
        ' CH6_ADC_LO is at 0x3670 = 13824 + 112 = 13936, so the decimal literal jumps by 7 from
        ' 13929. Addresses 13930 to 13935 (0x366A to 0x366F) have no entries. When converting the
        ' comment address, read 0x3670 as hex, not as one past 0x3669.
        tmpListOfRegisters.Add(Reg)

        'CH6_ADC_HI at 0x3671
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH6_ADC_HI", .FullAddress = 13937, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH7_ADC_LO at 0x3672
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH7_ADC_LO", .FullAddress = 13938, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH7_ADC_HI at 0x3673
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH7_ADC_HI", .FullAddress = 13939, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH8_ADC_LO at 0x3674
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH8_ADC_LO", .FullAddress = 13940, .Type = "6", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CH8_ADC_HI at 0x3675
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CH8_ADC_HI", .FullAddress = 13941, .Type = "6", .ReadWriteAttribute = "0"}
        ' CH8_ADC_HI at 13941 closes the readback pairs: eight channels times two bytes gives 16
        ' entries, from 13920 to 13941 with the gap above.
        tmpListOfRegisters.Add(Reg)


        'SEC_ACCESS at 0x36D0
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "SEC_ACCESS", .FullAddress = 14032, .Type = "7", .ReadWriteAttribute = "1"}
        ' SEC_ACCESS at 0x36D0 = 13824 + 208 = 14032 opens the Type "7" entries. Its own
        ' Sec_Lock_Access is 0, while the PERPH_RESET_CTL entries after it have 1.
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL1 at 0x36D8
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "PERPH_RESET_CTL1", .FullAddress = 14040, .Type = "7", .ReadWriteAttribute = "1"}
        ' PERPH_RESET_CTL1 through PERPH_RESET_CTL4 occupy 14040 to 14043. CTL1, CTL2 and CTL4 use
        ' mask 1, so only bit 0 counts.
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL2 at 0x36D9
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "PERPH_RESET_CTL2", .FullAddress = 14041, .Type = "7", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL3 at 0x36DA
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 15, .RegisterValue = 0, .Name = "PERPH_RESET_CTL3", .FullAddress = 14042, .Type = "7", .ReadWriteAttribute = "1"}
        ' PERPH_RESET_CTL3 is the only reset entry with mask 15, keeping four bits, so values from
        ' 0 to 15 survive masking.
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL4 at 0x36DB
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "PERPH_RESET_CTL4", .FullAddress = 14043, .Type = "7", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'INT_TEST1 at 0x36E0
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 128, .RegisterValue = 0, .Name = "INT_TEST1", .FullAddress = 14048, .Type = "4", .ReadWriteAttribute = "1"}
        ' INT_TEST1 at 0x36E0 = 14048 opens the Type "4" entries of the first block. Like EN_CTL
        ' it uses mask 128, so only bit 7 counts.
        tmpListOfRegisters.Add(Reg)

        'INT_TEST_VAL at 0x36E1
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "INT_TEST_VAL", .FullAddress = 14049, .Type = "4", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'HW_CH_CONV at 0x36E3
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "HW_CH_CONV", .FullAddress = 14051, .Type = "4", .ReadWriteAttribute = "0"}
        ' HW_CH_CONV is read-only and has no Sec_Lock_Access, unlike the writable test entries
        ' around it. Its address 14051 follows 14049 directly, so 0x36E2 (14050) has no entry.
        tmpListOfRegisters.Add(Reg)

        'ATEST at 0x36E4
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "ATEST", .FullAddress = 14052, .Type = "4", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'DTEST at 0x36E5
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "DTEST", .FullAddress = 14053, .Type = "4", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'ADCTEST1 at 0x36E6
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 15, .RegisterValue = 0, .Name = "ADCTEST1", .FullAddress = 14054, .Type = "4", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'ADC_DIRECT_TST at 0x36E7
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 254, .RegisterValue = 0, .Name = "ADC_DIRECT_TST", .FullAddress = 14055, .Type = "4", .ReadWriteAttribute = "1"}
        ' ADC_DIRECT_TST has mask 254 (binary 11111110), so bits 1 to 7 count and bit 0 does not.
        ' For example, 0xFF And 254 = 0xFE, and a value of 1 masks to 0.
        tmpListOfRegisters.Add(Reg)

        'TRIM_NUM at 0x36F0
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "TRIM_NUM", .FullAddress = 14064, .Type = "5", .ReadWriteAttribute = "0"}
        ' TRIM_NUM at 0x36F0 = 14064 opens the Type "5" entries. It is read-only with
        ' Sec_Lock_Access 0, while each writable trim entry after it has Sec_Lock_Access 1.
        tmpListOfRegisters.Add(Reg)

        'TRIM_VREFP at 0x36F1
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_VREFP", .FullAddress = 14065, .Type = "5", .ReadWriteAttribute = "1"}
        ' TRIM_VREFP and the five trim entries after it up to 0x36F6 use mask 63, so six bits
        ' count and values range from 0 to 63. For example, 0xC5 And 63 = 5.
        tmpListOfRegisters.Add(Reg)

        'TRIM_VIN_SCALER at 0x36F2
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_VIN_SCALER", .FullAddress = 14066, .Type = "5", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'TRIM_BIAS_SCALER at 0x36F3
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_BIAS_SCALER", .FullAddress = 14067, .Type = "5", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'TRIM_OFF_REFP at 0x36F4
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_OFF_REFP", .FullAddress = 14068, .Type = "5", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'TRIM_OFF_BIAS at 0x36F5
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_OFF_BIAS", .FullAddress = 14069, .Type = "5", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'TRIM_OFF_VINSCL at 0x36F6
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "TRIM_OFF_VINSCL", .FullAddress = 14070, .Type = "5", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'TRIM_ANA at 0x36F7
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 15, .RegisterValue = 0, .Name = "TRIM_ANA", .FullAddress = 14071, .Type = "5", .ReadWriteAttribute = "1"}
        ' TRIM_ANA at 14071 uses mask 15 instead of 63 and is the last entry of the 0x36xx block.
        ' The next address jumps to 14080.
        tmpListOfRegisters.Add(Reg)

        'REVISION1 at 0x3700
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION1", .FullAddress = 14080, .Type = "0", .ReadWriteAttribute = "0"}
        ' The second block starts at 0x3700 = 0x37 * 256 = 14080. REVISION1 here has the same Name
        ' as the entry at 13824, so Name is not unique in this list. A first-match search by Name,
        ' such as List.Find on Name, returns the 0x3600 entry because it was added earlier. Use
        ' FullAddress to tell the two apart.
        tmpListOfRegisters.Add(Reg)

        'REVISION2 at 0x3701
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "REVISION2", .FullAddress = 14081, .Type = "0", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'PERPH_TYPE at 0x3704
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "PERPH_TYPE", .FullAddress = 14084, .Type = "0", .ReadWriteAttribute = "0"}
        ' The second block repeats only REVISION1, REVISION2, PERPH_TYPE and PERPH_SUBTYPE. 0x3702
        ' and 0x3703 have no entries, so PERPH_TYPE follows at 14084 with the same settings as its
        ' twin at 13828.
        tmpListOfRegisters.Add(Reg)

        'PERPH_SUBTYPE at 0x3705
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "PERPH_SUBTYPE", .FullAddress = 14085, .Type = "0", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CMP at 0x3751
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR1_CMP", .FullAddress = 14161, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR1_CMP at 0x3751 = 14080 + 81 = 14161 opens the threshold entries. From here through
        ' THR4_CH1_HYST, every entry has FTrim 1, No_Doc 0, Sec_Lock_Access 1, Type "6" and
        ' ReadWriteAttribute "1".
        tmpListOfRegisters.Add(Reg)

        'THR1_CH1_CMP_LO at 0x3752
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR1_CH1_CMP_LO", .FullAddress = 14162, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CH1_CMP_HI at 0x3753
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR1_CH1_CMP_HI", .FullAddress = 14163, .Type = "6", .ReadWriteAttribute = "1"}
        ' Each THRn_CHm_CMP_HI uses mask 7, so three bits count. Together with the eight bits of
        ' its LO entry, the pair covers 8 + 3 = 11 bits, and the largest value, (7 << 8) Or 255,
        ' is 2047.
        tmpListOfRegisters.Add(Reg)

        'THR1_CH2_CMP_LO at 0x3754
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR1_CH2_CMP_LO", .FullAddress = 14164, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CH2_CMP_HI at 0x3755
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR1_CH2_CMP_HI", .FullAddress = 14165, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CH3_CMP_LO at 0x3756
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR1_CH3_CMP_LO", .FullAddress = 14166, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CH3_CMP_HI at 0x3757
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR1_CH3_CMP_HI", .FullAddress = 14167, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR1 holds one CMP byte followed by LO/HI pairs for three channels at 14162 to 14167.
        ' The next group does not start until 14183.
        tmpListOfRegisters.Add(Reg)

        'THR2_CMP at 0x3767
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR2_CMP", .FullAddress = 14183, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR2_CMP at 14183 lies 22 above THR1_CMP at 14161. THR3_CMP (14205) and THR4_CMP (14227)
        ' keep the same step of 22, so the CMP address of group n is 14161 + 22 * (n - 1), and its
        ' channel pairs start one address later.
        tmpListOfRegisters.Add(Reg)

        'THR2_CH1_CMP_LO at 0x3768
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR2_CH1_CMP_LO", .FullAddress = 14184, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR2_CH1_CMP_HI at 0x3769
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR2_CH1_CMP_HI", .FullAddress = 14185, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR2_CH2_CMP_LO at 0x376A
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR2_CH2_CMP_LO", .FullAddress = 14186, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR2_CH2_CMP_HI at 0x376B
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR2_CH2_CMP_HI", .FullAddress = 14187, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR2_CH3_CMP_LO at 0x376C
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR2_CH3_CMP_LO", .FullAddress = 14188, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR2_CH3_CMP_HI at 0x376D
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR2_CH3_CMP_HI", .FullAddress = 14189, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CMP at 0x377D
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR3_CMP", .FullAddress = 14205, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR3_CMP at 0x377D = 14205 continues the step of 22. Its channel pairs run from 14206 to
        ' 14211, crossing 0x377F to 0x3780 with no gap.
        tmpListOfRegisters.Add(Reg)

        'THR3_CH1_CMP_LO at 0x377E
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR3_CH1_CMP_LO", .FullAddress = 14206, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH1_CMP_HI at 0x377F
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR3_CH1_CMP_HI", .FullAddress = 14207, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH2_CMP_LO at 0x3780
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR3_CH2_CMP_LO", .FullAddress = 14208, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH2_CMP_HI at 0x3781
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR3_CH2_CMP_HI", .FullAddress = 14209, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH3_CMP_LO at 0x3782
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR3_CH3_CMP_LO", .FullAddress = 14210, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH3_CMP_HI at 0x3783
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR3_CH3_CMP_HI", .FullAddress = 14211, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR4_CMP at 0x3793
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR4_CMP", .FullAddress = 14227, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR4_CMP at 0x3793 = 14227 is the last group, and it lists only the CH1 pair (14228 and
        ' 14229), not three channels.
        tmpListOfRegisters.Add(Reg)

        'THR4_CH1_CMP_LO at 0x3794
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "THR4_CH1_CMP_LO", .FullAddress = 14228, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR4_CH1_CMP_HI at 0x3795
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 7, .RegisterValue = 0, .Name = "THR4_CH1_CMP_HI", .FullAddress = 14229, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR1_CH1_HYST at 0x37B0
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "THR1_CH1_HYST", .FullAddress = 14256, .Type = "6", .ReadWriteAttribute = "1"}
        ' THR1_CH1_HYST at 0x37B0 = 14256 starts one hysteresis entry per threshold group, all for
        ' CH1, at 14256 to 14259. Each uses mask 63, so values from 0 to 63 count.
        tmpListOfRegisters.Add(Reg)

        'THR2_CH1_HYST at 0x37B1
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "THR2_CH1_HYST", .FullAddress = 14257, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR3_CH1_HYST at 0x37B2
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "THR3_CH1_HYST", .FullAddress = 14258, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'THR4_CH1_HYST at 0x37B3
        Reg = New BadgerRegister With {.FTrim = 1, .No_Doc = 0, .Sec_Lock_Access = 1, .BitsUsedMask = 63, .RegisterValue = 0, .Name = "THR4_CH1_HYST", .FullAddress = 14259, .Type = "6", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'SEC_ACCESS at 0x37D0
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "SEC_ACCESS", .FullAddress = 14288, .Type = "7", .ReadWriteAttribute = "1"}
        ' SEC_ACCESS at 0x37D0 = 14288 repeats the name and settings of the 0x36D0 entry,
        ' including Sec_Lock_Access 0. Only FullAddress distinguishes the two.
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL2 at 0x37D9
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "PERPH_RESET_CTL2", .FullAddress = 14297, .Type = "7", .ReadWriteAttribute = "1"}
        ' The second reset group starts at PERPH_RESET_CTL2, 0x37D9 = 14297. 0x37D8 has no entry,
        ' while the CTL2 to CTL4 masks (1, 15, 1) match their twins in the first block.
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL3 at 0x37DA
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 15, .RegisterValue = 0, .Name = "PERPH_RESET_CTL3", .FullAddress = 14298, .Type = "7", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'PERPH_RESET_CTL4 at 0x37DB
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 1, .Sec_Lock_Access = 1, .BitsUsedMask = 1, .RegisterValue = 0, .Name = "PERPH_RESET_CTL4", .FullAddress = 14299, .Type = "7", .ReadWriteAttribute = "1"}
        tmpListOfRegisters.Add(Reg)

        'CMP_THR1 at 0x37E0
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CMP_THR1", .FullAddress = 14304, .Type = "4", .ReadWriteAttribute = "0"}
        ' CMP_THR1 to CMP_THR4 at 0x37E0 = 14304 to 14307 are read-only Type "4" entries with
        ' every flag 0 and mask 255. They are the only Type "4" entries in the second block.
        tmpListOfRegisters.Add(Reg)

        'CMP_THR2 at 0x37E1
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CMP_THR2", .FullAddress = 14305, .Type = "4", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CMP_THR3 at 0x37E2
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CMP_THR3", .FullAddress = 14306, .Type = "4", .ReadWriteAttribute = "0"}
        tmpListOfRegisters.Add(Reg)

        'CMP_THR4 at 0x37E3
        Reg = New BadgerRegister With {.FTrim = 0, .No_Doc = 0, .Sec_Lock_Access = 0, .BitsUsedMask = 255, .RegisterValue = 0, .Name = "CMP_THR4", .FullAddress = 14307, .Type = "4", .ReadWriteAttribute = "0"}
        ' CMP_THR4 at 14307 is the highest address in the table, and the last entry appended.
        tmpListOfRegisters.Add(Reg)

        ' The list built at the top is returned as is and is not cached. Each call repeats the
        ' whole construction and yields 104 new objects.
        Return tmpListOfRegisters

    End Function

End Class
