''' <summary>
''' Exposes the fixed module name "Battery Charger" as a shared read-only property.
''' </summary>
Public Class clsChargerSettings
    Private _HoverLabel As String = "Battery Charger"
    Shared ReadOnly Property ModuleName()
        Get
            Return "Battery Charger"
        End Get
    End Property
End Class
