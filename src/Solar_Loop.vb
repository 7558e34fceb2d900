Public Class Solar_Loop
    'Tuyauteries
    Public Property Ltuyaux As Single 'In m
    ''' <summary>
    ''' Unlike the other lengths this is in mm; divide by 1000 before combining them.
    ''' </summary>
    Public Property Dtuyaux As Single 'In mm
    Public Property Eisolant As Single 'In m
    Public Property Kisolant As Single 'In W/m/K
    Public Property Idisolant As Integer
    Public Property NomIsolant As String
End Class
