Public Class Appoint
    Public Property NomAppoint As String
    Public Property CO2 As Single 'Coefficient de rejet de CO2 Kg/kWh
End Class
