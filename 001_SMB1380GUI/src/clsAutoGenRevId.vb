''' <summary>
''' Fills the controls of frmREVID with register addresses, bit layouts and one label per value for
''' the RevId screen. All data is written inline, and nothing is read from a file.
''' </summary>
Public Class clsAutoGenRevId

  ' Loop through all the controls and Load it individually.
  Public Sub LoadControlsFromGeneratedCode( _
    ByVal frm As frmREVID)

    ' Set before any control is configured, and never reset in this method.
    clsREVIDGlobals.gblnAutoGenStarted = True

    ' Every With block below follows the same order: address and bit layout, then the shared part
    ' data, then one label for each possible value.
    With frm

      ' Load control name as a Form Title
      .lblTitle.Text = "SMB1380 - RevId Module"

      ' Load each controls individually. 
      With .lblRFU

        ' StartingBit 7 with NumOfBits 8 covers bits 7..0, the whole byte at &H100. The first six
        ' registers, &H100 to &H105, all use this full-byte layout.
        .Register = &H100
        .StartingBit = 7
        ' NumOfBits 8 and the loop bound 255 below belong together and have to change as a pair.
        .NumOfBits = 8
        ' Every field in this method uses the same register type, part family "SMB1380", module
        ' and HiddenInGUI = False. Nothing shares these values, so a change to any of them has to
        ' be made in each With block.
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        ' These declarations live only inside this With block, which lets each block declare the
        ' same names again.
        Dim thisStatusText As clsBadgerIF.StatusText
        ' NumOfBits is 8, so there are 2^8 = 256 labels, for values 0 To 255, one per possible
        ' byte.
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          ' Index is the raw field value. Items are added in ascending order, so the item at
          ' position n has Index n.
          thisStatusText.Index = intIndex
          ' Hex gives uppercase hex with no leading zeros and PadLeft widens it to two digits, so
          ' 10 becomes "RFU = 0A" and 255 becomes "RFU = FF". A value above 255 would print three
          ' digits, but no field here goes past 255.
          thisStatusText.Text = "RFU = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          ' Only the local variable is cleared here. What was added to StatusTextItems is not
          ' affected, and the next pass creates a new item with New.
          thisStatusText = Nothing

        Next

      End With

      With .lblVARIANT

        .Register = &H101
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "VARIANT = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblMETAL

        .Register = &H102
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "METAL = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblALL_LAYER

        .Register = &H103
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "ALL_LAYER = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblTYPE

        .Register = &H104
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "TYPE = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblSUBTYPE

        .Register = &H105
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "SUBTYPE = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblTP_REV

        ' From here the fields move to the &H1F1 to &H1FF range. Down to Y_COORD each one is still
        ' a full byte with 256 labels.
        .Register = &H1F1
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "TP_REV = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblFAB_ID

        .Register = &H1F2
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "FAB_ID = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblWAFER_ID

        .Register = &H1F3
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "WAFER_ID = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblX_COORD

        .Register = &H1F4
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "X_COORD = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblY_COORD

        .Register = &H1F5
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "Y_COORD = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_11_5_0

        ' LOT_ID_11_5_0 and LOT_ID_10_5_4 share register &H1F6. If StartingBit is the top bit of a
        ' field that runs down NumOfBits bits, this field covers bits 7..2 and the next one bits
        ' 1..0, so the two fill the byte without overlap.
        .Register = &H1F6
        .StartingBit = 7
        ' 6 bits here and 2 in the next block add up to 8, so widening this field without
        ' narrowing its partner would make the two overlap in &H1F6.
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        ' 6 bits give 2^6 = 64 values, so the loop runs 0 To 63. The bound has to track NumOfBits,
        ' or some field values get no label, or labels exist for values the field cannot hold.
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_11_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_10_5_4

        ' Bits 1..0 of &H1F6, directly below the 6-bit field above. 2 bits give 4 labels, for
        ' values 0 To 3.
        .Register = &H1F6
        .StartingBit = 1
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_10_5_4 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_10_3_0

        ' &H1F7 is split into two 4-bit halves, bits 7..4 here and bits 3..0 in the next block.
        ' Each half gets 16 labels.
        .Register = &H1F7
        .StartingBit = 7
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_10_3_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_09_5_2

        ' Low half of &H1F7, bits 3..0, with 16 labels to match the 4 bits.
        .Register = &H1F7
        .StartingBit = 3
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_09_5_2 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_09_1_0

        ' &H1F8 reverses the split of &H1F6: 2 bits on top (7..6) here and 6 bits (5..0) in the
        ' next block.
        .Register = &H1F8
        .StartingBit = 7
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_09_1_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_08_5_0

        ' Bits 5..0 of &H1F8. These 6 bits need 64 labels, 0 To 63.
        .Register = &H1F8
        .StartingBit = 5
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_08_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_07_5_0

        ' From &H1F9 on, the 6-2, 4-4, 2-6 split used in &H1F6 to &H1F8 repeats for every three
        ' registers: &H1F9 to &H1FB, then &H1FC to &H1FE. Each field must keep its partner in the
        ' same register summing to 8 bits.
        .Register = &H1F9
        .StartingBit = 7
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_07_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_06_5_4

        .Register = &H1F9
        .StartingBit = 1
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_06_5_4 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_06_3_0

        .Register = &H1FA
        .StartingBit = 7
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_06_3_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_05_5_2

        .Register = &H1FA
        .StartingBit = 3
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_05_5_2 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_05_1_0

        .Register = &H1FB
        .StartingBit = 7
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_05_1_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_04_5_0

        .Register = &H1FB
        .StartingBit = 5
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_04_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_03_5_0

        ' &H1FC begins the third repeat of the 6-2, 4-4, 2-6 pattern. Its fields end at &H1FE.
        .Register = &H1FC
        .StartingBit = 7
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_03_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_02_5_4

        .Register = &H1FC
        .StartingBit = 1
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_02_5_4 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_02_3_0

        .Register = &H1FD
        .StartingBit = 7
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_02_3_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_01_5_2

        .Register = &H1FD
        .StartingBit = 3
        .NumOfBits = 4
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 16 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 15

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_01_5_2 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_01_1_0

        .Register = &H1FE
        .StartingBit = 7
        .NumOfBits = 2
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 4 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 3

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_01_1_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblLOT_ID_00_5_0

        ' Bits 5..0 of &H1FE, the last packed field. &H1FF below is a full byte again.
        .Register = &H1FE
        .StartingBit = 5
        .NumOfBits = 6
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 64 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 63

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "LOT_ID_00_5_0 = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

      With .lblSPARE

        ' Full byte at &H1FF, with 256 labels like the first six registers.
        .Register = &H1FF
        .StartingBit = 7
        .NumOfBits = 8
        .SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        .PartFamilyList = "SMB1380"
        .HiddenInGUI = False
        .PartModule = "revid_eowyn"

        ' Lopp 256 times to add StatusText items
        Dim intIndex As Integer
        Dim thisStatusText As clsBadgerIF.StatusText
        For intIndex = 0 To 255

          ' Add indivitual StatusText item
          thisStatusText = New clsBadgerIF.StatusText
          thisStatusText.Index = intIndex
          thisStatusText.Text = "SPARE = " & Hex(intIndex).PadLeft(2, "0")
          .StatusTextItems.Add(thisStatusText) '- Adds to the collection object
          thisStatusText = Nothing

        Next

      End With

    End With

  End Sub

End Class
