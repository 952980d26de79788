' Builds text for register locations and routes hover text to a form's label. Both description
' methods use the same layout, at least four hex digits followed by the bit range, and differ only
' in the type prefix. The control classes call them on each request, and BadgerStatusLabel passes
' the result to ControlMouseMove.
Imports System.Convert
Imports SMB1380GUI.clsBadgerMain

Public Class clsBadgerControls

    ''' <summary>
    ''' Builds the type prefix, the address and the bit range. For example Configuration, 0x1A, bit 7 and 3
    ''' bits give "Configuration Register 001A[7:5]".
    ''' </summary>
    Public Function RegisterBitDesc(ByVal Type As SummitRegisterType, ByVal lngRegister As Long, ByVal bytStartingBit As Byte, ByVal bytNumOfBits As Byte) As String

        Dim strDesc As String = ""
        Select Case Type
            Case SummitRegisterType.Configuration
                strDesc = "Configuration Register "
            Case SummitRegisterType.Command
                strDesc = "Command Register "
            Case SummitRegisterType.FACTORY
                strDesc = "Factory Prog Register "
            Case SummitRegisterType.STATUS
                strDesc = "Status Register "
            Case SummitRegisterType.TRIM
                strDesc = "Trim Register "
            ' Badger, the unknown type, shows a message box and leaves the text without a prefix.
            Case SummitRegisterType.Badger
                MsgBox("BadgerType:")
        End Select

        ' A single bit prints as [n]. A wider field prints high:low, with low = start - width + 1
        ' computed as an Integer. A width larger than start + 1 gives a negative low bit: start 0
        ' with width 2 gives [0:-1]. Width 0 also takes the range branch: start 5 gives [5:6].
        If bytNumOfBits = 1 Then
            strDesc = strDesc & Convert.ToString(lngRegister, 16).ToUpper.PadLeft("4", "0") & "[" & bytStartingBit & "]"
        Else
            strDesc = strDesc & Convert.ToString(lngRegister, 16).ToUpper.PadLeft("4", "0") & "[" & bytStartingBit & ":" & 1 + bytStartingBit - bytNumOfBits & "]"
        End If

        Return strDesc

    End Function

    ''' <summary>
    ''' Same layout with no prefix. For example, register 0x3, starting bit 4 and 2 bits give
    ''' "0003[4:3]". Addresses longer than four hex digits are kept whole, because PadLeft only
    ''' pads.
    ''' </summary>
    Public Function RegisterBitDescNoType(ByVal lngRegister As Long, ByVal bytStartingBit As Byte, ByVal bytNumOfBits As Byte) As String

        Dim strDesc As String = ""

        If bytNumOfBits = 1 Then
            strDesc = strDesc & Convert.ToString(lngRegister, 16).ToUpper.PadLeft("4", "0") & "[" & bytStartingBit & "]"
        Else
            strDesc = strDesc & Convert.ToString(lngRegister, 16).ToUpper.PadLeft("4", "0") & "[" & bytStartingBit & ":" & 1 + bytStartingBit - bytNumOfBits & "]"
        End If

        Return strDesc

    End Function

    ''' <summary>
    ''' Matches the form name against three known forms, ignoring case. For a match, it gets the
    ''' form from the controller and sets its lblHover text. Any other name leaves everything
    ''' unchanged.
    ''' </summary>
    Public Sub ControlMouseMove(ByVal strDesc As String, ByVal strFormName As String)
        Select Case strFormName.ToUpper
            Case "frmCharger".ToUpper
                Dim _Charger As frmCharger = clsProjectGlobals.Controller.GetFormInstance(strFormName, True)
                _Charger.lblHover.Text = strDesc
            Case "frmRevid".ToUpper
                Dim _Revid As frmREVID = clsProjectGlobals.Controller.GetFormInstance(strFormName, True)
                _Revid.lblHover.Text = strDesc
            Case "frmADC".ToUpper
                Dim _ADC As frmADC = clsProjectGlobals.Controller.GetFormInstance(strFormName, True)
                _ADC.lblHover.Text = strDesc

        End Select

    End Sub
End Class
