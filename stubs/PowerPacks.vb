' Stand-in for the Visual Basic Power Packs' ShapeContainer (Microsoft.VisualBasic.PowerPacks), which
' cannot be had here: a plain UserControl; the project draws no shapes on it.

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits UserControl
    End Class

End Namespace
