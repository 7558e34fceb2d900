''' <summary>
''' Plain data holder for one station record: integer id, text name and file name, a Boolean flag,
''' and Single values including latitude, longitude and altitude, with no validation.
''' </summary>
Public Class Meteo
    Public Property IdStation As Integer
    Public Property Station As String
    Public Property Latitude As Single
    Public Property Longitude As Single
    Public Property TextBase As Single
    Public Property TEF_Av As Single
    Public Property dtampl As Single
    Public Property Departement As Single
    Public Property Altitude As Single
    Public Property fichier As String
    Public Property BibliothequeMeteo As Boolean
    Public Property Tmin As Single
End Class
