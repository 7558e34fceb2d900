''' <summary>
''' No checks here: unset sizes read 0 and NomIsolant reads Nothing until assigned.
''' </summary>
Public Class Tank
    Public Property Vbal As Single 'in m3
    Public Property Hbal As Single 'in m
    Public Property EisolantBal As Single 'in m
    Public Property KisolantBal As Single 'In W/m/K
    Public Property Idisolant As Integer
    Public Property NomIsolant As String
End Class
