' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry serves. It holds only the two
' types that Fen_Saisie's designer declares; nothing creates or calls them.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
    End Class

    Public Class LineShape
    End Class

End Namespace
