''' <summary>
''' No checks here: every value reads 0 until assigned, so a zero rate or duration looks the same as
''' missing input.
''' </summary>
Public Class DonneesEco
    'Couts
    Public Property CoutCentraleSolaireUnitaire As Single
    Public Property CoutStockageUnitaire As Single
    Public Property ConsoElec As Single
    ''' <summary>
    ''' Scales with the investment cost, not with the energy produced.
    ''' </summary>
    Public Property EntretienRenouv As Single 'In % of the investment costs
    Public Property LocTerrain As Single 'in $/year
    Public Property FraisGestionAssu As Single 'In % of the investment costs
    'Aides
    Public Property TauxAideCentraleSolaire As Single
    Public Property TauxAideStockage As Single
    Public Property FondPropre As Single 'Self founding in %
    Public Property TauxEmprunt As Single
    'Analyse économique
    Public Property DureeAnalyseEco As Single
    'Combustible
    Public Property PrixElec As Single
    Public Property PrixEnergie1 As Single
    Public Property PrixEnergie2 As Single
    'Données projet
    Public Property TauxActualisation As Single
    Public Property AugmPrixElec As Single
    Public Property AugmPrixEnergie1 As Single
    Public Property AugmPrixEnergie2 As Single
    Public Property AugmPrixMO As Single
End Class
