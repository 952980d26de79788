''' <summary>
''' Declares two value-type records used by the register tables. One holds a register type's name,
''' id and inclusive start and end offsets; the other holds an access kind's name, id and CSV code.
''' </summary>
Public Class clsBadgerGlobals
    Public Structure BadgerRegisterTypeStructure
        Dim Name As String
        Dim Id As Integer
        Dim StartAddress As Integer
        Dim EndAddress As Integer
    End Structure
    Public Structure BadgerReadWriteAttribute
        Dim Name As String
        Dim Id As Integer
        Dim CSVName As String
    End Structure

End Class
