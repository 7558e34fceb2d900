Public Class Building
    Public Property NbLog_Palier As Single
    Public Property TconsECS As Single
    Public Property NbLogement1 As Integer
    Public Property Appoint As Integer 'Rang (à partir de 1) de l'énergie d'appoint choisie
End Class
