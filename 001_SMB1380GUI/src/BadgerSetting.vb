''' <summary>
''' Plain holder for one setting's name, integer index and description, with no validation or links
''' to other objects.
''' </summary>
Public Class BadgerSetting
    Private _Name As String
    Private _Index As Integer
    Private _Description As String

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Public Property Index() As Integer
        Get
            Return _Index
        End Get
        Set(ByVal value As Integer)
            _Index = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property
End Class
