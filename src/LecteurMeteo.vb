''' <summary>
''' Carries eight settable Single values with no logic of its own; nothing in the class computes,
''' checks or links them.
''' </summary>
Public Class LecteurMeteo
    Public Property Zen As Single
    Public Property DecAng As Single
    Public Property SolHouAng As Single
    Public Property IncAng As Single
    Public Property HDirTil As Single
    Public Property HSkyDifTil As Single
    Public Property HGroDifTil As Single
    Public Property HDifTil As Single

End Class
