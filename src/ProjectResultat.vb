''' <summary>
''' Etude et résultats réunis pour l'export XML.
''' </summary>
Public Class ProjectResultat
    Public Property Project As Project
    Public Property Resultat As Resultat
End Class
