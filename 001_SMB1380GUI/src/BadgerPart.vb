''' <summary>
''' Holds a named part and its BadgerModule list. GetModule returns the first module whose Name
''' matches with both sides upper-cased, or Nothing. Modules must be assigned before GetModule runs,
''' because the list is iterated directly.
''' </summary>
Public Class BadgerPart

    Private _Name As String
    Private _lstModules As List(Of BadgerModule)

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property Modules As List(Of BadgerModule)
        Get
            Return _lstModules
        End Get
        Set(ByVal value As List(Of BadgerModule))
            _lstModules = value
        End Set
    End Property

    Public ReadOnly Property GetModule(ByVal strModuleName As String) As BadgerModule
        Get
            For Each objModule As BadgerModule In _lstModules
                If objModule.Name.ToUpper = strModuleName.ToUpper Then
                    Return objModule
                End If
            Next
            Return Nothing

        End Get
    End Property


End Class
