''' <summary>
''' Opens a register's documentation page with the system's default handler, building the target
''' from the peripheral's base address and the register name. OpenLink maps the base address to a
''' numeric page id and calls GetPeripheralName for the anchor, which reads peripheral name,
''' underscore, register name. Base addresses without a page id open nothing.
''' </summary>
Public Class clsIPCAT

    Public Sub OpenLink(ByVal lngBaseAddress As Long, ByVal strRegName As String)
        'IPCB - 28086
        Dim strURL As String = "http://ipcatalog.example/pmic/swi/"
        Dim strBaseAddressPage As String = ""
        Dim intIPCBPageId As Integer = &H6DB6
        ' Page ids are offsets from the base id: 0x1300 gives the base plus 7 and 0x100 gives the
        ' base itself. Matching uses the exact value, so a full register address such as 0x1342
        ' matches no case.
        Select Case lngBaseAddress
            Case &H1000
                strBaseAddressPage = (intIPCBPageId + 4).ToString
            Case &H1100
                strBaseAddressPage = (intIPCBPageId + 5).ToString
            Case &H1200
                strBaseAddressPage = (intIPCBPageId + 6).ToString
            Case &H1300
                strBaseAddressPage = (intIPCBPageId + 7).ToString
            Case &H1400
                strBaseAddressPage = (intIPCBPageId + 8).ToString
            Case &H1600
                strBaseAddressPage = (intIPCBPageId + 9).ToString
            Case &H3600
                strBaseAddressPage = (intIPCBPageId + 10).ToString
            Case &H3700
                strBaseAddressPage = (intIPCBPageId + 11).ToString
            Case &H100
                strBaseAddressPage = intIPCBPageId.ToString
            Case &HE00
                strBaseAddressPage = (intIPCBPageId + 3).ToString
        End Select
        Dim strPeripheralName As String = GetPeripheralName(lngBaseAddress)

        ' An unmatched base address leaves the string empty and nothing is opened; 0x900 has a
        ' peripheral name but no page id, so it never opens a page.
        If Not (strBaseAddressPage.Length = 0) Then
            system.Diagnostics.Process.Start(strURL & strBaseAddressPage & "#" & strPeripheralName & "_" & strRegName)
        End If
    End Sub

    Public Function GetPeripheralName(ByVal lngAddress As Long) As String
        ' Only the block bits are compared, so 0x1342 resolves the same as 0x1300; any unlisted
        ' block returns the literal text Error.
        Select Case lngAddress And &HFF00
            Case &H1000
                Return "SMB2CHG_CHGR"
            Case &H1100
                Return "SMB2CHG_OTG"
            Case &H1200
                Return "SMB2CHG_BATIF"
            Case &H1300
                Return "SMB2CHG_USB"
            Case &H1400
                Return "SMB2CHG_DC"
            Case &H1600
                Return "SMB2CHG_MISC"
            Case &H3600
                Return "TADC"
            Case &H3700
                Return "TADC_CMP"
            Case &H900
                Return "MISC"
            Case &HE00
                Return "I2C_SS_DIG"
            Case &H100
                Return "REVID"
            Case Else
                Return "Error"
        End Select
    End Function

End Class
