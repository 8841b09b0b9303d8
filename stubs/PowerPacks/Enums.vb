' Stand-in for the PowerPacks shapes (not available on these machines), written from the program's callers.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>Whether a shape's background is painted with its BackColor.</summary>
    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    ''' <summary>How a shape's inside is filled with its FillColor.</summary>
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
        ForwardDiagonal = 2
        BackwardDiagonal = 3
    End Enum

End Namespace
