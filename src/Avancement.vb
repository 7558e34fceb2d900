''' <summary>
''' Avancement du calcul ; aucun membre n'est encore utilisé.
''' </summary>
Public Class Avancement
End Class
