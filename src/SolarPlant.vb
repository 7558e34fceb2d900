''' <summary>
''' Pairs of Boolean flags; nothing here keeps the two members of a pair exclusive.
''' </summary>
Public Class SolarPlant
    Public Property Centralise As Boolean
    Public Property Decentralise As Boolean
    Public Property Avec As Boolean
    Public Property Sans As Boolean
    Public Property RetourRetour As Boolean
    Public Property RetourDepart As Boolean

End Class
