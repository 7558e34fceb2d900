''' <summary>
''' The whole study: every part is created with the Project, so it can be filled at once and
''' saved or read back as one XML file.
''' </summary>
Public Class Project
    Public Property InfoGen As New Infogen
    Public Property Meteo As New Meteo
    Public Property SolarPlant As New SolarPlant
    Public Property Collector As New Collector
    Public Property Solar_loop As New Solar_Loop
    Public Property Tank As New Tank
    Public Property Appoint_bois As New Heat_Auxilary
    Public Property Appoint_gaz As New Heat_Auxilary
    Public Property Reseau As New Reseau
    Public Property Building As New Building
    Public Property DonneesEco As New DonneesEco
End Class
