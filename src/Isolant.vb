''' <summary>
''' Pairs an insulation material's name with its heat conductivity as a single-precision value.
''' </summary>
Public Class Isolant
    Public Property Material As String
    Public Property HeatConductivity As Single 'In W/m/K
End Class
