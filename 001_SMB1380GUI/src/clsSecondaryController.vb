' Helpers for form panels and CSIR files. A panel's caption is kept in its first top-docked child.
' A label is found by turning a control's name prefix into lbl. CSIR loading and writing both go
' through clsCSIR.LoadCSIRFile with a mode number.
Option Explicit On

Public Class clsSecondaryController
    Private objRegUpdatesCharger As clsRegisterUpdatesCharger
    Public Sub New()
        objRegUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates()
    End Sub
    ''' <summary>
    ''' Copies the panel Tag into the first child docked at the top. GetCaption reads that same
    ''' child and returns an empty string when there is none.
    ''' </summary>
    Public Sub SetCaption(ByVal pnl As Panel)
        For Each ctrl1 As Control In pnl.Controls
            If ctrl1.Dock = DockStyle.Top Then
                ctrl1.Text = pnl.Tag
                Exit For
            End If
        Next
    End Sub
    Public Function GetCaption(ByVal pnl As Panel) As String
        Dim strCaption As String = ""
        For Each ctrl1 As Control In pnl.Controls
            If ctrl1.Dock = DockStyle.Top Then
                strCaption = ctrl1.Text

                Exit For
            End If
        Next
        Return strCaption
    End Function
    ''' <summary>
    ''' Swaps every cbo, dud or ovl in the name for lbl, taking the first shape's name for a shape
    ''' container. Returns the direct child of mySCParent with exactly that name, or Nothing.
    ''' </summary>
    Public Function GetLabelControl(ByVal mySC As Control, ByVal mySCParent As Control) As Label
        Dim strLabel As String = ""
        Select Case mySC.GetType.Name.ToUpper
            Case "BadgerComboBox".ToUpper
                strLabel = Replace(mySC.Name, "cbo", "lbl")
            Case "BadgerDomainUpDown".ToUpper
                strLabel = Replace(mySC.Name, "dud", "lbl")
            Case "ShapeContainer".ToUpper
                Dim sc As Microsoft.VisualBasic.PowerPacks.ShapeContainer = CType(mySC, Microsoft.VisualBasic.PowerPacks.ShapeContainer)
                Dim ovl As SMB1380GUI.BadgerControls.BadgerOvalShape = CType(sc.Shapes(0), SMB1380GUI.BadgerControls.BadgerOvalShape)
                strLabel = Replace(ovl.Name, "ovl", "lbl")
        End Select
        For Each obj1 As Control In mySCParent.Controls
            If obj1.Name = strLabel Then
                Return CType(obj1, Label)
            End If
        Next
        Return Nothing
    End Function
    Public Sub WriteCSIR()
        Dim csir As New clsCSIR
        csir.LoadCSIRFile(1, "")
    End Sub
    ''' <summary>
    ''' An empty name calls LoadCSIRFile with mode 0 and a given name uses mode 3, while WriteCSIR
    ''' uses mode 1. The result is returned unchanged.
    ''' </summary>
    Public Function LoadCSIR(Optional ByVal strFileName As String = "") As Integer
        Dim csir As New clsCSIR
        If strFileName.Length = 0 Then
            Return csir.LoadCSIRFile(0, "")
        Else
            Return csir.LoadCSIRFile(3, strFileName)
        End If
    End Function

End Class
