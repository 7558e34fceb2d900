''' <summary>
''' Holds plain settable properties for one project record: name, two address lines, town, a project
''' date, two text fields and an integer Temp.
''' </summary>
Public Class Infogen
    Public Property Nom As String
    Public Property Adresse1 As String
    Public Property Adresse2 As String
    Public Property Ville As String
    Public Property DateProjet As DateTime
    Public Property EtudeRealiseePar As String
    Public Property MaitreOuvrage As String
    Public Property Temp As Integer
End Class
