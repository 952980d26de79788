Namespace BadgerControls

    ''' <summary>
    ''' Number bases for register values in the grids.
    ''' </summary>
    Public Enum BaseIndex
        BINARY = 2
        [DECIMAL] = 10
        HEXADECIMAL = 16
    End Enum

End Namespace
