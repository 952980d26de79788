''' <summary>
''' Holds one list entry: display text returned by ToString, a numeric ItemData value and an
''' alternate text. Entries are ordered by the numeric value of their display text.
''' </summary>
Public Class BadgerList
    Implements IComparable
    Private _ID As Long
    Private _ItemText As String = ""
    Private _ItemText2 As String

    Public Sub New()
        _ID = 0
        _ItemText2 = ""
    End Sub
    ''' <summary>
    ''' The Integer ID is widened into the Long ItemData.
    ''' </summary>
    Public Sub New(ByVal strText As String, ByVal intID As Integer, Optional strText2 As String = "")
        Me._ItemText = strText
        Me._ID = intID
        Me._ItemText2 = strText2
    End Sub

    Public Property ItemData As Long
        Get
            Return _ID
        End Get
        Set(value As Long)
            _ID = value
        End Set
    End Property
    Public Overrides Function ToString() As String
        Return _ItemText
    End Function
    Public Property AltText As String
        Get
            Return _ItemText2
        End Get
        Set(value As String)
            _ItemText2 = value
        End Set
    End Property
    Public Function CompareTo(ByVal obj As Object) As Integer _
                              Implements IComparable.CompareTo
        Dim other As BadgerList = CType(obj, BadgerList)


        ' Val compares the texts as numbers, so "9" sorts before "10"; texts without a leading
        ' number all compare as 0 and are equal.
        If Val(_ItemText) < Val(other._ItemText) Then
            Return -1
        ElseIf Val(_ItemText) > Val(other._ItemText) Then
            Return 1
        Else
            Return 0
        End If

    End Function
End Class
