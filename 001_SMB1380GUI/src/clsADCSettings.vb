''' <summary>
''' Has no members; the instances created in the startup and UI classes carry no state.
''' </summary>
Public Class clsADCSettings



End Class
