''' <summary>
''' One collector of the catalogue Capteurs.xml. The incidence-angle lists are blank-separated
''' angles and factors, paired by position.
''' </summary>
Public Class Capteur
    Public Property IdCapteur As Integer
    Public Property Fabricant As String
    Public Property NomProduit As String
    Public Property TypeCapteur As String
    Public Property SHorsTout As Single
    Public Property SEntree As Single
    Public Property eta0_SE As Single
    Public Property a1_SE As Single
    Public Property a2_SE As Single
    Public Property C_SE As Single
    Public Property b0 As Single
    Public Property CertificatKeymark As String
    Public Property DateKeymark As String
    Public Property AvisTechnique As String
    Public Property DateAvisTechnique As String
    Public Property thetaL As String
    Public Property K_thetaL As String
    Public Property thetaT As String
    Public Property K_thetaT As String
End Class
