''' <summary>
''' Constructing one makes the shared project controller initialize the dongle.
''' </summary>
Public Class clsStartup
    Public Sub New()
        clsProjectGlobals.Controller.InitializeDongle()
    End Sub
End Class
