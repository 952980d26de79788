' Stand-in for Microsoft.VisualBasic.PowerPacks.FillStyle: how a SimpleShape's inside is filled.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        ''' <summary>No fill; only the border is drawn.</summary>
        Transparent
        ''' <summary>Filled with FillColor.</summary>
        Solid
    End Enum

End Namespace
