''' <summary>
''' Plain data holder for one collector entry: an identifier, name, count, two surface values,
''' efficiency coefficients, slope and azimuth, with no logic of its own.
''' </summary>
Public Class Collector

    Public Property IdCollector As Integer
    Public Property Nom As String
    Public Property Nombre As Integer
    Public Property SHorsTout As Single
    Public Property SEntree As Single
    Public Property eta0_SE As Single
    Public Property a1_SE As Single
    Public Property a2_SE As Single
    Public Property C_SE As Single
    Public Property b0 As Single
    Public Property Slope As Single
    Public Property Azim As Single

End Class
