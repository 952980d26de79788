''' <summary>
''' One bit field of a BadgerRegister, found by its Name.
''' </summary>
Public Class BadgerField
    Private _Name As String

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
End Class
