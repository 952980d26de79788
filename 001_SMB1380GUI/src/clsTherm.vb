''' <summary>
''' Declares clsTherm as an empty class with no members or behavior.
''' </summary>
Public Class clsTherm

End Class
