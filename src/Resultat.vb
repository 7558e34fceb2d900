''' <summary>
''' Résultats d'un calcul : cumuls mensuels depuis le début de l'année (indices 0 à 11), puis
''' les indicateurs annuels et économiques.
''' </summary>
Public Class Resultat
    ''' <summary>
    ''' New Single(11) {} creates 12 elements, indices 0 to 11, each starting at 0, so every monthly
    ''' array below exists and reads as zeros before any month is filled.
    ''' </summary>
    Public Property Irr As Single() = New Single(11) {}
    Public Property Energie_Capteur As Single() = New Single(11) {}
    Public Property Energie_solaire_Eff As Single() = New Single(11) {}
    Public Property Energie_solaire_Utile As Single() = New Single(11) {}
    Public Property Energie_Appoint As Single() = New Single(11) {}
    Public Property Energie_Appoint_Bois As Single() = New Single(11) {}
    Public Property Energie_Appoint_Gaz As Single() = New Single(11) {}
    Public Property Energie_Fournie As Single() = New Single(11) {}
    Public Property Energie_Pertes_Ballon As Single() = New Single(11) {}
    Public Property Energie_Pertes_Tuyaux_Solaire As Single() = New Single(11) {}
    Public Property Energie_Besoin As Single() = New Single(11) {}
    Public Property Surchauffe As Single() = New Single(11) {}
    Public Property CO2_evite As Single() = New Single(11) {}
    ''' <summary>
    ''' From here on, each figure is a single Single that starts at 0, not twelve monthly values.
    ''' </summary>
    Public Property Productivite_solaire As Single
    Public Property Taux_de_Couverture_solaire As Single
    'Economie
    Public Property InvestHorsAide As Single
    Public Property InvestHorsAideParM2 As Single
    Public Property AideTotale As Single
    Public Property InvestAvecAide As Single
    Public Property LCOE As Single
    Public Property AideParMWh As Single
    Public Property AideParTEP As Single
End Class
