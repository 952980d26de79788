''' <summary>
''' Defines four register access kinds, each with an id, a full name and a short CSV code, and
''' translates among them by linear search over that fixed list. Ids run 0 to 3 in the order
''' READ_ONLY, READ_WRITE, WRITE_ONLY, NO_ACCESS. For example, GetAccessTypeName(1) gives READ_WRITE
''' and GetAccessTypeIdFromCSV("W") gives 2. GetAccessTypeNameFromCSV turns a code straight into the
''' full name, so "RW" becomes READ_WRITE without passing through the id. When nothing matches, the
''' CSV id lookup returns -1 and both name lookups return Nothing.
''' </summary>
Public Class RegisterAccessType

    Private _lstRegisterAccess As New List(Of clsBadgerGlobals.BadgerReadWriteAttribute)

    Public Sub New()
        Dim structReadOnly, structReadWrite, structWriteOnly, structNone As clsBadgerGlobals.BadgerReadWriteAttribute

        structReadOnly.Id = 0
        structReadOnly.Name = "READ_ONLY"
        structReadOnly.CSVName = "R"
        _lstRegisterAccess.Add(structReadOnly)

        structReadWrite.Id = 1
        structReadWrite.Name = "READ_WRITE"
        structReadWrite.CSVName = "RW"
        _lstRegisterAccess.Add(structReadWrite)

        structWriteOnly.Id = 2
        structWriteOnly.Name = "WRITE_ONLY"
        structWriteOnly.CSVName = "W"
        _lstRegisterAccess.Add(structWriteOnly)

        structNone.Id = 3
        structNone.Name = "NO_ACCESS"
        structNone.CSVName = ""
        _lstRegisterAccess.Add(structNone)
    End Sub

    Public Function GetAccessTypeName(ByVal intType As Integer) As String
        For Each objRead As clsBadgerGlobals.BadgerReadWriteAttribute In _lstRegisterAccess
            If intType = objRead.Id Then
                Return objRead.Name
            End If
        Next

        Return Nothing

    End Function
    ''' <summary>
    ''' Name and CSVName comparisons are exact and case-sensitive, so "rw" or "Read_Write" find
    ''' nothing and return -1, which is no access type's id.
    ''' </summary>
    Public Function GetAccessTypeId(ByVal strName As String) As Integer
        For Each objRead As clsBadgerGlobals.BadgerReadWriteAttribute In _lstRegisterAccess
            If strName = objRead.Name Then
                Return objRead.Id
            End If
        Next

        Return -1

    End Function


    Public Function GetAccessTypeIdFromCSV(ByVal strName As String) As Integer
        For Each objRead As clsBadgerGlobals.BadgerReadWriteAttribute In _lstRegisterAccess
            If strName = objRead.CSVName Then
                Return objRead.Id
            End If
        Next

        Return -1

    End Function
    Public Function GetAccessTypeNameFromCSV(ByVal strName As String) As String
        For Each objRead As clsBadgerGlobals.BadgerReadWriteAttribute In _lstRegisterAccess
            If strName = objRead.CSVName Then
                Return objRead.Name
            End If
        Next

        Return Nothing

    End Function


End Class
