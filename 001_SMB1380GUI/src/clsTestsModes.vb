''' <summary>
''' Table of the charger chip's internal test signals. Each row holds the test channel, the two
''' register writes that route the signal out, and the status register and bit where its level can
''' be read back. The table is built once per instance by the constructor and holds 152 rows: 80
''' before the 'Unsorted marker and 72 after it.
''' </summary>
Public Class clsTestsModes
    ''' <summary>
    ''' The key is the whole TM_Struct and the value is the signal name. A Structure key is equal to
    ''' another only when all eight fields match. Rows that share a name therefore stay separate
    ''' keys: SGND appears six times and d_update_adc three times. Finding a row by name means
    ''' scanning the values, and a name alone may match several rows.
    ''' </summary>
    Dim _dict As New Dictionary(Of TM_Struct, String)
    ''' <summary>
    ''' Field initializers run before the constructor body, so GetRegUpdates is called for each new
    ''' instance before PopulateDict adds any row. If that call throws, construction stops and no
    ''' table is built.
    ''' </summary>
    Dim _objRegUpdatesCharger As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates()
    ''' <summary>
    ''' One row of the table. Because this is a value type, Dictionary.Add stores a copy of it. That
    ''' is why PopulateDict can reuse one variable for every row.
    ''' </summary>
    Structure TM_Struct
        ''' <summary>
        ''' Stored twice per row, once inside the key and again as the dictionary value. Both copies
        ''' are set from the same assignment, so they always match.
        ''' </summary>
        Dim SignalName As String
        ''' <summary>
        ''' Test channel, 1 to 4 in this table. CommandReg1 is always 5859 + DTESTNum; for example,
        ''' channel 3 uses 5862.
        ''' </summary>
        Dim DTESTNum As Integer
        ''' <summary>
        ''' One register per channel, 5860 to 5863 (0x16E4 to 0x16E7).
        ''' </summary>
        Dim CommandReg1 As Integer
        ''' <summary>
        ''' In every row, CommandData1 Mod 8 equals StatusBit. The rest of the value (CommandData1 -
        ''' StatusBit) picks the status register within a channel. For example, 119 = 112 + 7 reads
        ''' bit 7 of 4873, while 127 = 120 + 7 reads bit 7 of 4874.
        ''' </summary>
        Dim CommandData1 As Integer
        ''' <summary>
        ''' 5864 (0x16E8) in every row, so all four channels write their selector into the same
        ''' register.
        ''' </summary>
        Dim CommandReg2 As Integer
        ''' <summary>
        ''' Every value here is a selector of 1, 2 or 3 shifted left by 2 * (DTESTNum - 1), so each
        ''' channel only touches its own two bits of register 5864. Channel 1 uses 1 or 2, channel 2
        ''' uses 4 or 8, channel 3 uses 16 or 32, and channel 4 uses 64, 128 or 192 (3 &lt;&lt; 6).
        ''' </summary>
        Dim CommandData2 As Integer
        ''' <summary>
        ''' Register holding the read-back level. The table uses 4871, 4873, 4874, 5127, and 5639 to
        ''' 5643.
        ''' </summary>
        Dim StatusReg As Integer
        ''' <summary>
        ''' Bit position 0 to 7 inside StatusReg. Within each status register, rows are listed from
        ''' bit 7 down to bit 0.
        ''' </summary>
        Dim StatusBit As Integer
    End Structure

    ''' <summary>
    ''' Fills the whole table before the constructor returns, so GetTMDict never sees a partial
    ''' table. If Add throws on a repeated key, the exception leaves the constructor and no instance
    ''' is created. Each instance builds its own 152-row table.
    ''' </summary>
    Public Sub New()
        ' By the time this line runs, _dict already holds an empty dictionary from its field
        ' initializer, because VB runs field initializers ahead of the constructor body. Any code
        ' placed before this call would see an empty table, and any code placed after it sees all
        ' 152 rows.
        PopulateDict()
    End Sub

    ''' <summary>
    ''' Returns the live dictionary, not a copy. A caller that adds or removes rows changes the
    ''' table for everyone else holding this instance.
    ''' </summary>
    Public Function GetTMDict() As Dictionary(Of TM_Struct, String)
        ' A key lookup needs a TM_Struct equal in all eight fields, and the SignalName comparison
        ' is case-sensitive. For example, DTESTNum 1, CommandReg1 5860, CommandData1 119,
        ' CommandReg2 5864, StatusReg 4873, StatusBit 7 and the name d_a2d_usbin_9vov find a row
        ' only with CommandData2 2. With CommandData2 1 the lookup misses, because the row that
        ' has selector 1 is named smisc_clk_200khz_request.
        Return _dict
    End Function

    ''' <summary>
    ''' One block per signal. Every block sets all eight fields before Add, because the variable is
    ''' reused and any field left out would carry over the previous row's value unnoticed. Add
    ''' throws ArgumentException if a block equals an earlier row in all eight fields. Two rows may
    ''' share a name or a routing, but never every field at once.
    ''' </summary>
    Private Sub PopulateDict()
        ' Declared once and never reset. Each Add stores a copy, so later assignments leave rows
        ' already in the dictionary unchanged.
        Dim TempTestMode As TM_Struct

        ' Channel 1 with CommandData2 = 2 (2 << 0). Settings 112 to 119 read back through register
        ' 4873 (0x1309), bits 0 to 7.
        TempTestMode.SignalName = "d_a2d_usbin_9vov"
        ' In binary, 119 is 0111 0111. The low three bits (111 = 7) give StatusBit, and the bits
        ' above them (01110 = 14) pick the register, so CommandData1 = 8 × 14 + 7. Settings with
        ' 14 in the upper bits are 112 to 119, and those with 15 are 120 to 127.
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        ' 2 is 2 << 0, the upper bit of channel 1's pair in 5864. The selector-1 rows after the
        ' 'Unsorted marker use the lower bit. This class only stores the value and writes no
        ' register itself.
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 7
        ' This class never clears _dict. Calling PopulateDict a second time on the same instance
        ' would therefore throw ArgumentException at this first Add, because the key built here
        ' already exists.
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Besides the name, only CommandData1 and StatusBit change from the row above, and 118 Mod
        ' 8 = 6. The other fields in this run stay at DTESTNum 1, 5860, 5864, selector 2 and 4873
        ' until the register changes at setting 120.
        TempTestMode.SignalName = "d_a2d_usbin_9vuv"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 117 = 8 × 14 + 5. The same three routing numbers, 117 written to 5860 and bit 5 of 4873,
        ' appear again on ssupply_en_3p5v_ldo further down, with selector 1 instead of 2.
        TempTestMode.SignalName = "d_a2d_usbin_lvov"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 116 Mod 8 = 4, so this row reads bit 4. Add would accept the row even if CommandData1
        ' and StatusBit were edited out of step, because nothing in this class checks that they
        ' agree. Any change to one needs the matching change to the other.
        TempTestMode.SignalName = "d_a2d_usbin_collapse"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 115 is 0x73. For settings 112 to 119 the low hex digit is the bit number, which gives a
        ' quick check of StatusBit.
        TempTestMode.SignalName = "d_a2d_usbin_ashdn"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 114 reads bit 2 of 4873 here. On channel 2 the same setting 114 reads bit 2 of
        ' 5640 instead (the second SGND row), so the status register depends on the channel as
        ' well as the setting.
        TempTestMode.SignalName = "d_a2d_usbin_lvuv"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 113 is 0x71, which gives bit 1. Channel 4 also uses setting 113, at bit 1 of 5643, for
        ' three rows that differ only in selector: d_a2d_dm_gt_vdat, the second-to-last SGND row
        ' and smisc_dpdm_control[9].
        TempTestMode.SignalName = "d_a2d_usbin_revi"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 112 is the lowest in the 4873 range and reads bit 0. Together with 113 to 119
        ' above, it covers all eight bits of 4873 for selector 2.
        TempTestMode.SignalName = "d_a2d_usbin_lt_vt"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Same channel and selector as above. Settings 120 to 127 move the read-back to the next
        ' register, 4874 (0x130A); 127 - 120 = 7 gives bit 7.
        TempTestMode.SignalName = "d_a2d_dcin_9vov"
        ' In hex the settings here run from 0x7F down to 0x78, so the bit number is the low hex
        ' digit minus 8: 0x7F gives 15 - 8 = 7. Each dcin name lines up bit for bit with the usbin
        ' name eight settings lower, for example 127 against 119, and both rows end in _9vov.
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 127
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 126 = 120 + 6. The selector-1 row ssupply_pull_down_dcin_sns shares setting 126 and bit
        ' 6 of 4874 with this row.
        TempTestMode.SignalName = "d_a2d_dcin_9vuv"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 126
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 125 is 0b1111101. Shifting it right by three gives 15, which on channel 1 picks 4874,
        ' and the low three bits give 5.
        TempTestMode.SignalName = "d_a2d_dcin_lvov"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 125
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 124 reads bit 4 of 4874 here. Channel 2 uses the same setting 124 for
        ' d_a2d_hard_ilimit at bit 4 of 5641. CommandReg1 5860 versus 5861, together with
        ' StatusReg, keeps the two rows apart.
        TempTestMode.SignalName = "d_a2d_dcin_collapse"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 124
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 123 - 120 = 3. This row has the same bit number as d_a2d_usbin_ashdn, but that row uses
        ' setting 115 and register 4873.
        TempTestMode.SignalName = "d_a2d_dcin_ashdn"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 123
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_dcin_lvuv"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 122
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_dcin_revi"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 121
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 120 at bit 0 ends channel 1's selector-2 run. That run has 16 rows covering bits
        ' 0 to 7 of both 4873 and 4874, and it uses each setting from 112 to 127 exactly once.
        TempTestMode.SignalName = "d_a2d_dcin_lt_vt"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 120
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 2
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 2 starts here: CommandReg1 is 5861 and CommandData2 is 8 (2 << 2). Settings 112
        ' to 119 read from 5640, and 120 to 127 read from 5641.
        TempTestMode.SignalName = "d_a2d_vconn_oc"
        ' 5640 and 5641 are 0x1608 and 0x1609. They are adjacent, just as channel 1's 4873 and
        ' 4874 (0x1309, 0x130A) are. Here 119 = 8 × 14 + 7.
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        ' 8 is 2 shifted left by 2 × (2 - 1) = 2, so it uses bits 2 and 3 of 5864. Channel 1's
        ' bits 0 and 1 are zero in this value.
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 118 Mod 8 = 6, so this row reads bit 6 of 5640. At selector 4 the same setting and bit
        ' belong to scpath_en_fpfet[1].
        TempTestMode.SignalName = "d_a2d_vconn_enable_status"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 117 - 112 = 5. The selector-4 row on the same setting and bit is scpath_en_otg.
        TempTestMode.SignalName = "d_a2d_dcin_12vov_ltchd"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 116 reads bit 4 of 5640. scpath_en_startup uses the same routing at selector 4.
        TempTestMode.SignalName = "d_a2d_dcin_12vuv"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Several settings on this channel carry the name SGND. Their rows differ only in
        ' CommandData1, StatusReg and StatusBit, and that difference keeps each one a separate
        ' key.
        TempTestMode.SignalName = "SGND"
        ' A lookup by the name SGND alone returns this row and five others across channels 2 and
        ' 4, with settings 115, 114, 127, 112, 113 and 112. Code that needs one particular SGND
        ' row must compare the routing fields too.
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' This SGND row differs from the one above in CommandData1 (114 versus 115) and StatusBit
        ' (2 versus 3). StatusReg is 5640 in both.
        TempTestMode.SignalName = "SGND"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 113 Mod 8 = 1, so this row reads bit 1 of 5640. At selector 4 that bit belongs to
        ' scpath_en_cp_gate[2].
        TempTestMode.SignalName = "d_a2d_usbin_12vov_ltchd"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 112 ends the 5640 group at bit 0. scpath_en_cp_gate[1] has the same routing at
        ' selector 4.
        TempTestMode.SignalName = "d_a2d_usbin_12vuv"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' This third SGND row on channel 2 is the only SGND row in the 5641 group: 127 - 120 = 7.
        ' At selector 4 the same bit belongs to smisc_usb_en_out.
        TempTestMode.SignalName = "SGND"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 127
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 126 is 0x7E. Its low hex digit E is 14, and 14 - 8 gives bit 6 of 5641.
        TempTestMode.SignalName = "d_a2d_srefgen_bgok"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 126
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 125 reads bit 5 of 5641. smisc_dietemp_en uses the same setting and bit at
        ' selector 4.
        TempTestMode.SignalName = "d_a2d_vsys_low"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 125
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_hard_ilimit"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 124
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' d_a2d_high_dc_ltchd and d_a2d_highest_dc_ltchd sit on adjacent bits, 3 and 2 of 5641,
        ' through settings 123 and 122.
        TempTestMode.SignalName = "d_a2d_high_dc_ltchd"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 123
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_highest_dc_ltchd"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 122
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 121 - 120 = 1. The next row, at setting 120, closes channel 2's selector-8 run of 16
        ' rows.
        TempTestMode.SignalName = "d_a2d_en_chg"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 121
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_vddcap_ready"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 120
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 8
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 3 uses lower settings than channels 1 and 2. Settings 96 to 103 read from 5639
        ' and 104 to 111 from 5642, with CommandData2 = 32 (2 << 4).
        TempTestMode.SignalName = "d_a2d_pre_taper_sw"
        ' 96 is 0x60 and 103 is 0x67, so for settings 96 to 103 the low hex digit equals the bit
        ' directly. 103 Mod 8 = 7 gives bit 7 of 5639 (0x1607). Channel 4 uses the same settings
        ' 96 to 103 but reads them from 4871 instead.
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 103
        TempTestMode.CommandReg2 = 5864
        ' 32 is 2 << 4, the upper of channel 3's two bits (4 and 5) in 5864. Channel 3's other
        ' selector, 16, is the lower bit.
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 102 - 96 = 6, so this row reads bit 6. smisc_rid_cc_control[6] has the same setting and
        ' bit at selector 16.
        TempTestMode.SignalName = "d_a2d_pre_taper_chg"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 102
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 101 reads bit 5 of 5639. This row and d_a2d_hard_ilimit on channel 2 (setting
        ' 124, bit 4 of 5641) are separate rows on different channels.
        TempTestMode.SignalName = "d_a2d_soft_ilimit"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 101
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 100 is 0x64, which gives bit 4 of 5639.
        TempTestMode.SignalName = "d_a2d_pre_rchg"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 100
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_inhibit"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 99
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_fullon"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 98
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_fast"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 97
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 96 is the lowest in the table and reads bit 0 of 5639. No row uses a setting
        ' below 96 or above 127.
        TempTestMode.SignalName = "d_a2d_vbatt_lt_2v"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 96
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The register switches to 5642 (0x160A) here. 111 is 0x6F, and 0xF - 8 = 7 gives bit 7.
        ' On channel 3, settings 104 to 111 never point at 5639, so once the channel is known the
        ' setting fixes the register.
        TempTestMode.SignalName = "d_a2d_otg_uvlo"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 111
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_vbatt_low"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 110
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_ovrv"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 109
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_pre_term"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 108
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 107 - 104 = 3, so this row reads bit 3 of 5642. smisc_rid_cc_control[11] has the same
        ' routing at selector 16.
        TempTestMode.SignalName = "d_a2d_bat_discharge"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 107
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_aicl_adc_feedback"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 106
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 105 Mod 8 = 1. smisc_rid_cc_control[9] sits on the same bit at selector 16.
        TempTestMode.SignalName = "d_a2d_batt_gt_vflt"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 105
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 104 at bit 0 ends channel 3's selector-32 run: 16 rows, 8 on 5639 and 8 on 5642.
        TempTestMode.SignalName = "d_a2d_dischg_batoc"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 104
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 32
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 4 with CommandData2 = 128 (2 << 6) spans three status registers in 24 rows.
        ' Settings 96 to 103 read from 4871, 104 to 111 from 5127, and 112 to 119 from 5643.
        TempTestMode.SignalName = "d_a2d_bat_id_bmiss_cmp"
        ' 4871 is 0x1307, two below channel 1's 4873, so channel 4's first register sits apart
        ' from its other two, 5127 (0x1407) and 5643 (0x160B). 103 - 96 = 7 gives bit 7.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 103
        TempTestMode.CommandReg2 = 5864
        ' 128 is 2 << 6 and uses bits 6 and 7 of 5864, the top two bits. Channel 4 is the only
        ' channel with a third selector value, 192 = 3 << 6.
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 102 Mod 8 = 6. smisc_rid_cc_control[22] shares this setting and bit at selector 64.
        TempTestMode.SignalName = "d_a2d_ridcc_gnd_crude"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 102
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_ridcc_lt_vref"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 101
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 100 reads bit 4 of 4871 here but bit 4 of 5639 on channel 3 (d_a2d_pre_rchg).
        ' The same setting reaches different registers depending on the channel.
        TempTestMode.SignalName = "d_a2d_div2_en"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 100
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_chg_ok"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 99
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_kypd_pwr_n"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 98
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_susp_shdn"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 97
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 96 - 96 = 0. This is the last of the eight 4871 rows at selector 128.
        TempTestMode.SignalName = "d_a2d_tx_gtr_thrs"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 96
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Second register of channel 4: 111 - 104 = 7, so this row reads bit 7 of 5127.
        TempTestMode.SignalName = "d_die_temp_3_hot_adc"
        ' 5127 is 0x1407, the only register in the 0x14xx range in the table. Its bit 7 is shared
        ' with smisc_dpdm_control[7] at selector 64.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 111
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 110 - 104 = 6, so this row reads bit 6 of 5127. The _hot_adc rows at settings 111, 110
        ' and 109 are distinct from the d_a2d_die_temp_N_hot rows, which read from 5643.
        TempTestMode.SignalName = "d_die_temp_2_hot_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 110
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_die_temp_1_hot_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 109
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' This is the first of three d_update_adc rows: setting 108, bit 4 of 5127. The others are
        ' setting 104 at bit 0 of 5127 and, at selector 192, setting 115 at bit 3 of 5643.
        TempTestMode.SignalName = "d_update_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 108
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 107 - 104 = 3. The three d_skin_temp rows take bits 3, 2 and 1 of 5127, counting down
        ' with the number in the name.
        TempTestMode.SignalName = "d_skin_temp_3_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 107
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_skin_temp_2_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 106
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_skin_temp_1_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 105
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' d_update_adc repeats here with a different setting and bit. As with SGND, the differing
        ' fields keep the rows distinct.
        TempTestMode.SignalName = "d_update_adc"
        ' 104 - 104 = 0. This key differs from the earlier d_update_adc key at setting 108 in
        ' CommandData1 and StatusBit, so Add accepts it.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 104
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Third register of channel 4 at selector 128: 119 - 112 = 7, so this row reads bit 7 of
        ' 5643.
        TempTestMode.SignalName = "d_a2d_die_temp_4_hot"
        ' Setting 119 with bit 7 of 5643 occurs three times on channel 4: here with selector 128,
        ' as d_too_hot_adc with 192, and as smisc_batid_bmd_en with 64.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The die_temp_N_hot rows count down with the bit: 4 on bit 7, 3 on 6, 2 on 5 and 1 on 4,
        ' so N = StatusBit - 3 across these four rows.
        TempTestMode.SignalName = "d_a2d_die_temp_3_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_die_temp_2_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_die_temp_1_hot"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 115 Mod 8 = 3. At selector 192 the same bit holds the third d_update_adc row, and at
        ' selector 64 it holds smisc_en_ccout_out.
        TempTestMode.SignalName = "d_a2d_therm_cmp"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Setting 114 reads bit 2 of 5643. d_clk_req_from_idss holds the same routing at selector
        ' 192, and smisc_ccout_out holds it at 64.
        TempTestMode.SignalName = "d_a2d_dp_lt_vdat"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_a2d_dm_gt_vdat"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' This SGND row and the last SGND row in the selector-192 group have the same CommandData1
        ' (112), StatusReg (5643) and StatusBit (0). CommandData2, 128 versus 192, is the only
        ' field that differs. Changing either row's selector to match the other would make Add
        ' throw.
        TempTestMode.SignalName = "SGND"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 128
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' CommandData2 = 192 sets both of channel 4's bits (3 << 6). These eight rows reuse
        ' settings 112 to 119 and register 5643 from the rows above. The selector value is
        ' therefore the only routing field that tells the two sets apart.
        TempTestMode.SignalName = "d_too_hot_adc"
        ' 192 = 128 + 64, the sum of channel 4's other two selectors, so 192 And 128 = 128 and 192
        ' And 64 = 64. A check that tests only one bit of the selector cannot tell these rows from
        ' the 128 or 64 rows.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 118 - 112 = 6. The four temperature rows here take bits 7 to 4 in the order too_hot,
        ' hot, cold, too_cold.
        TempTestMode.SignalName = "d_hot_sl_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_cold_sl_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_too_cold_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' This is the third d_update_adc row, on bit 3 of 5643. Its two namesakes are on 5127, so
        ' the name alone does not determine the register.
        TempTestMode.SignalName = "d_update_adc"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "d_clk_req_from_idss"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The last two selector-192 rows are both SGND, on bits 1 and 0. They differ only in
        ' CommandData1 and StatusBit.
        TempTestMode.SignalName = "SGND"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "SGND"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 192
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 0
        ' This Add stores the 80th row. The selector-192 group is the only group with 8 rows and a
        ' single status register.
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        'Unsorted 
        TempTestMode.SignalName = "smisc_clk_200khz_request"
        ' The rows below repeat the channel, setting, status register and bit layout of the rows
        ' above, but with the other selector value for each channel: 1 instead of 2, 4 instead of
        ' 8, 16 instead of 32, and 64 instead of 128. For example, smisc_clk_200khz_request and
        ' d_a2d_usbin_9vov both write 119 to 5860 and read bit 7 of 4873. They differ only in
        ' CommandData2 (1 versus 2) and in name.
        TempTestMode.DTESTNum = 1
        ' Every name from here on begins with the letter s, while each name above begins with d_
        ' or is SGND. The selectors here (1, 4, 16, 64) set the lower bit of each channel's pair.
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        ' 1 is 1 << 0, channel 1's lower selector bit. Channel 1 has rows only with selectors 1
        ' and 2, never 3.
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 118 Mod 8 = 6, the same bit as d_a2d_usbin_9vuv. The two rows differ only in selector
        ' and name.
        TempTestMode.SignalName = "ssupply_block_por"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "ssupply_en_3p5v_ldo"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The five srefgen_en_ rows take settings 116 down to 112, which are bits 4 to 0 of 4873.
        TempTestMode.SignalName = "srefgen_en_ts"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "srefgen_en_ref"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "srefgen_en_cc"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "srefgen_en_buf"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "srefgen_en_bandgap"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4873
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 1 moves to 4874 here: 127 - 120 = 7. In both the pull_down pair (usbin at 127,
        ' dcin at 126) and the enable_monitor pair (125, 124), the usbin row takes the higher bit.
        TempTestMode.SignalName = "ssupply_pull_down_usbin_sns"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 127
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "ssupply_pull_down_dcin_sns"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 126
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "ssupply_enable_usbin_monitor"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 125
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "ssupply_enable_dcin_monitor"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 124
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The four sdcdc_enable rows use settings 123 to 120, which are bits 3 to 0 of 4874.
        ' phase1 and phase2 fall on bits 1 and 0.
        TempTestMode.SignalName = "sdcdc_enable_vddcap"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 123
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "sdcdc_enable_otg"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 122
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "sdcdc_enable_phase1"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 121
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "sdcdc_enable_phase2"
        TempTestMode.DTESTNum = 1
        TempTestMode.CommandReg1 = 5860
        TempTestMode.CommandData1 = 120
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 1
        TempTestMode.StatusReg = 4874
        TempTestMode.StatusBit = 0
        ' This ends channel 1 at selector 1. Its 16 rows mirror the selector-2 run setting for
        ' setting, giving channel 1 32 rows in all.
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 2 with selector 4 (1 << 2). These 16 rows spread over 5640 and 5641, the same
        ' way as the selector-8 block.
        TempTestMode.SignalName = "scpath_en_fpfet[2]"
        ' 4 is 1 << 2, channel 2's lower selector bit. 119 - 112 = 7 gives bit 7 of 5640, the same
        ' place as d_a2d_vconn_oc at selector 8.
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Each [2]/[1] pair in this group sits on an odd bit and the even bit just below it: fpfet
        ' on 7 and 6, isns on 3 and 2, cp_gate on 1 and 0.
        TempTestMode.SignalName = "scpath_en_fpfet[1]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_en_otg"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_en_startup"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 115 Mod 8 = 3. At selector 8 this setting and bit hold the first SGND row, and the two
        ' keys differ in CommandData2 and SignalName.
        TempTestMode.SignalName = "scpath_en_isns[2]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_en_isns[1]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_en_cp_gate[2]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_en_cp_gate[1]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5640
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The register returns to 5641 for settings 120 to 127, and 127 - 120 = 7. The selector-8
        ' row on this bit is SGND.
        TempTestMode.SignalName = "smisc_usb_en_out"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 127
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dc_en_out"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 126
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dietemp_en"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 125
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 124 - 120 = 4. d_a2d_hard_ilimit has the same routing at selector 8.
        TempTestMode.SignalName = "scpath_en_8x_gain"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 124
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' The pull_down_in and pull_down_mid pairs take bits 3 to 0 of 5641 with settings 123 to
        ' 120, each [2] on the odd bit.
        TempTestMode.SignalName = "scpath_pull_down_in[2]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 123
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_pull_down_in[1]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 122
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_pull_down_mid[2]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 121
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "scpath_pull_down_mid[1]"
        TempTestMode.DTESTNum = 2
        TempTestMode.CommandReg1 = 5861
        TempTestMode.CommandData1 = 120
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 4
        TempTestMode.StatusReg = 5641
        TempTestMode.StatusBit = 0
        ' This ends channel 2 at selector 4. Channel 2 now has 32 rows, 16 on 5640 and 16 on 5641.
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 3 with selector 16 (1 << 4). The indexed names run from [7] down to [0] on bits
        ' 7 to 0 of 5639, then from [15] down to [8] on 5642. In each case the index Mod 8 equals
        ' StatusBit.
        TempTestMode.SignalName = "smisc_rid_cc_control[7]"
        ' On channel 3 the setting is 96 plus the index for every index from 0 to 15. [7] writes
        ' 103, [8] writes 104 and [15] writes 111, and the register switches from 5639 to 5642
        ' between [7] and [8].
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 103
        TempTestMode.CommandReg2 = 5864
        ' 16 is 1 << 4. Together with 32 on the other channel-3 rows, both selector values stay
        ' inside bits 4 and 5 of 5864.
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[6]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 102
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[5]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 101
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [4], 96 + 4 = 100, which reads bit 4 of 5639.
        TempTestMode.SignalName = "smisc_rid_cc_control[4]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 100
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[3]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 99
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[2]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 98
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[1]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 97
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' [0] uses the channel's lowest setting, 96, on bit 0 of 5639. d_a2d_vbatt_lt_2v has the
        ' same routing at selector 32.
        TempTestMode.SignalName = "smisc_rid_cc_control[0]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 96
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5639
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Upper half of the same indexed group: index 15 uses setting 111 = 104 + 7 and reads bit
        ' 7 of 5642.
        TempTestMode.SignalName = "smisc_rid_cc_control[15]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 111
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[14]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 110
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[13]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 109
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [12], 96 + 12 = 108, and 12 Mod 8 = 4, so this row reads bit 4 of 5642.
        TempTestMode.SignalName = "smisc_rid_cc_control[12]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 108
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[11]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 107
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[10]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 106
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[9]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 105
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' [8] is the lowest index on 5642: 96 + 8 = 104, bit 0. Indices from 16 up continue on
        ' channel 4.
        TempTestMode.SignalName = "smisc_rid_cc_control[8]"
        TempTestMode.DTESTNum = 3
        TempTestMode.CommandReg1 = 5862
        TempTestMode.CommandData1 = 104
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 16
        TempTestMode.StatusReg = 5642
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Channel 4 with selector 64 (1 << 6), again 24 rows across 4871, 5127 and 5643. Bit 7 of
        ' 4871 carries sdcdc_charger_ss_done, and the indexed group continues from [22] on bit 6
        ' down to [16] on bit 0.
        TempTestMode.SignalName = "sdcdc_charger_ss_done"
        ' 64 is 1 << 6, the lower of channel 4's two selector bits. 103 - 96 = 7 gives bit 7 of
        ' 4871, the same routing as d_a2d_bat_id_bmiss_cmp at selector 128.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 103
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' On channel 4 the setting is 80 plus the index: [22] writes 102 and reads bit 22 - 16 = 6
        ' of 4871.
        TempTestMode.SignalName = "smisc_rid_cc_control[22]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 102
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[21]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 101
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[20]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 100
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [19], 80 + 19 = 99, which reads bit 3 of 4871.
        TempTestMode.SignalName = "smisc_rid_cc_control[19]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 99
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[18]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 98
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rid_cc_control[17]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 97
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [16], 80 + 16 = 96, bit 0. This is the last of the 4871 rows at selector 64.
        TempTestMode.SignalName = "smisc_rid_cc_control[16]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 96
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 4871
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' smisc_dpdm_control[7] to [0] sit on bits 7 to 0 of 5127; [9] and [8] follow later on
        ' bits 1 and 0 of 5643.
        TempTestMode.SignalName = "smisc_dpdm_control[7]"
        ' The setting is 104 plus the index: [7] gives 111 and reads bit 7 of 5127.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 111
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dpdm_control[6]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 110
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dpdm_control[5]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 109
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dpdm_control[4]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 108
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [3], 104 + 3 = 107, bit 3. d_skin_temp_3_hot holds the same setting and bit at
        ' selector 128.
        TempTestMode.SignalName = "smisc_dpdm_control[3]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 107
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dpdm_control[2]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 106
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_dpdm_control[1]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 105
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' [0] uses setting 104 and bit 0 of 5127. The second d_update_adc row uses this routing at
        ' selector 128.
        TempTestMode.SignalName = "smisc_dpdm_control[0]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 104
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5127
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' Settings 112 to 119 at this selector read from 5643, the same register used by the
        ' selector-128 and selector-192 rows.
        TempTestMode.SignalName = "smisc_batid_bmd_en"
        ' 119 - 112 = 7. With this group, each setting from 112 to 119 on channel 4 has three
        ' rows, one each for selectors 64, 128 and 192, giving 24 rows on 5643 in all.
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 119
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 7
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_therm_bmd_en"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 118
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 6
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' smisc_rbias_en[1] and [0] take settings 117 and 116, which are bits 5 and 4 of 5643.
        TempTestMode.SignalName = "smisc_rbias_en[1]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 117
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 5
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_rbias_en[0]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 116
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 4
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' 115 Mod 8 = 3. smisc_en_ccout_out and smisc_ccout_out sit on bits 3 and 2, next to each
        ' other.
        TempTestMode.SignalName = "smisc_en_ccout_out"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 115
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 3
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        TempTestMode.SignalName = "smisc_ccout_out"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 114
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 2
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' [9] follows the same 104-plus-index rule as [0] to [7]: 104 + 9 = 113, and 9 Mod 8 = 1
        ' gives bit 1. The register is 5643 rather than 5127.
        TempTestMode.SignalName = "smisc_dpdm_control[9]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 113
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 1
        _dict.Add(TempTestMode, TempTestMode.SignalName)

        ' For [8], 104 + 8 = 112, bit 0 of 5643. This is the last row added, and after this Add
        ' the table holds 152 keys.
        TempTestMode.SignalName = "smisc_dpdm_control[8]"
        TempTestMode.DTESTNum = 4
        TempTestMode.CommandReg1 = 5863
        TempTestMode.CommandData1 = 112
        TempTestMode.CommandReg2 = 5864
        TempTestMode.CommandData2 = 64
        TempTestMode.StatusReg = 5643
        TempTestMode.StatusBit = 0
        _dict.Add(TempTestMode, TempTestMode.SignalName)

    End Sub

End Class
