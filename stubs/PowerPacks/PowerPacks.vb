' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not on these machines. The program only
' declares a ShapeContainer and a LineShape (Principal_Controles_Energie_Globale_Reseau.Designer.vb) and never creates them.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl
    End Class

    Public Class LineShape
        Inherits System.ComponentModel.Component
    End Class

End Namespace
