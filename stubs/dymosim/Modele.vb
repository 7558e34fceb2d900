' Plain stand-in for the compiled simulation model dymosim.exe: the plant itself, as a plain hourly
' energy balance (no fluid dynamics, one fully mixed tank node). Every result comes from dsin.txt,
' meteo3.txt and Besoin.txt; nothing here is a canned number except the physical constants below.
Imports System.Collections.Generic
Imports System.Math

''' <summary>
''' Centrale solaire raccordée au réseau de chaleur : champ de capteurs, boucle solaire, ballon à
''' un nœud, réseau qui soutire le ballon jusqu'à sa température de départ, appoint bois (1) puis
''' gaz (2) pour le reste. Unités internes : W, Wh, °C, s.
''' </summary>
Friend Class CentraleSolaire

    Private Const Deg As Double = PI / 180
    Private Const AlbedoSol As Double = 0.2
    ' 1 kg d'eau vaut 1/0.86 Wh/K : le facteur qu'OCaSim emploie pour le débit du réseau.
    Private Const CapaciteEau As Double = 1 / 0.86          ' Wh/(kg.K)
    Private Const DureeAnnee As Double = 365 * 86400.0      ' s
    ' Fin de chaque mois d'une année de 365 jours [jours depuis le 1er janvier]
    Private Shared ReadOnly FinsDeMois As Integer() = {31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334, 365}

    ' Capteurs
    Private ReadOnly Surface, Eta0, A1, A2, B0, Inclinaison, Orientation As Double
    Private ReadOnly TableAngles As New List(Of Double), TableK As New List(Of Double)
    ' Site
    Private ReadOnly Latitude, Longitude, Fuseau As Double
    ' Boucle solaire et ballon
    Private ReadOnly UATuyaux, DTEchangeur, DTBoucle As Double
    Private ReadOnly CBallon, UABallon, TAmbiance, TMax, TInitiale As Double
    ' Appoints, entrées horaires
    Private ReadOnly Bois, Gaz As Chaudiere
    Private ReadOnly Meteo As DonneesMeteo
    Private ReadOnly Besoin As DonneesBesoin

    ''' <summary>Chaudière d'appoint : puissance, rendement, CO2 et périodes de maintenance.</summary>
    Private Class Chaudiere
        Public Pmax, Rendement, CO2 As Double
        Public MaintAnStart, MaintAnPeriod, MaintAnOff, MaintRegWidth, MaintRegPeriod As Double

        Public Sub New(ByVal p As Dictionary(Of String, Double), ByVal n As String)
            Pmax = Max(0, Valeur(p, "Pmax" & n, 0))              ' W : OCaSim écrit ses MW × 1e6
            Rendement = Valeur(p, "Efficiency_" & n, 1)
            If Rendement > 1 Then Rendement /= 100              ' saisi en %
            If Rendement <= 0 Then Rendement = 1
            CO2 = Max(0, Valeur(p, "CO2_" & n, 0))              ' kg CO2 par kWh de combustible
            MaintAnStart = Valeur(p, "MaintAnStart" & n, 0)     ' s depuis le 1er janvier
            MaintAnPeriod = Valeur(p, "MaintAnPeriod" & n, 0)   ' s
            MaintAnOff = Valeur(p, "MaintAnOff" & n, 2)         ' 1 : à faire, 2 : aucune
            MaintRegWidth = Valeur(p, "MaintRegWidth" & n, 100) ' % de chaque période en marche
            MaintRegPeriod = Valeur(p, "MaintRegPeriod" & n, 0) ' s
        End Sub

        ''' <summary>Faux pendant la maintenance annuelle ou la fin de chaque période régulière.</summary>
        Public Function Disponible(ByVal t As Double) As Boolean
            Dim tAn = t Mod DureeAnnee
            If Round(MaintAnOff) = 1 AndAlso tAn >= MaintAnStart AndAlso tAn < MaintAnStart + MaintAnPeriod Then Return False
            If MaintRegPeriod > 0 AndAlso MaintRegWidth < 100 AndAlso
               (tAn Mod MaintRegPeriod) >= MaintRegWidth / 100 * MaintRegPeriod Then Return False
            Return True
        End Function
    End Class

    Public Sub New(ByVal p As Dictionary(Of String, Double), ByVal meteo As DonneesMeteo, ByVal besoin As DonneesBesoin)
        Me.Meteo = meteo
        Me.Besoin = besoin

        'capteurs : surface totale (SEntree × Nombre), courbe de rendement, angles en degrés
        Surface = Max(0, ValeurObligatoire(p, "Surface"))
        Eta0 = ValeurObligatoire(p, "eta0")
        A1 = ValeurObligatoire(p, "a1")
        A2 = ValeurObligatoire(p, "a2")
        B0 = Valeur(p, "b0", 0)
        Inclinaison = Valeur(p, "Tilt", 30)
        Orientation = Valeur(p, "Azimuth", 0)                  ' 0 plein sud, > 0 vers l'ouest
        'table d'angle d'incidence longitudinale, lignes appariées [i,1] angle et [i,2] facteur
        Dim paires As New SortedDictionary(Of Double, Double)
        For i = 1 To 100
            Dim angle, k As Double
            If p.TryGetValue("solarCollector.K_thetaL.table[" & i & ",1]", angle) AndAlso
               p.TryGetValue("solarCollector.K_thetaL.table[" & i & ",2]", k) Then paires(angle) = Max(0, k)
        Next
        TableAngles.AddRange(paires.Keys)
        TableK.AddRange(paires.Values)

        'site
        Latitude = Valeur(p, "Latitude", meteo.Latitude)
        Longitude = Valeur(p, "Longitude", 0)                  ' degrés, > 0 à l'est
        Fuseau = Valeur(p, "TimeZone", 3600)                   ' s d'avance sur le temps universel

        'boucle solaire : aller et retour, diamètre et isolant écrits en m (mm / 1000)
        Dim longueur = 2 * Max(0, Valeur(p, "LongueurAller", 0))
        Dim diametre = Valeur(p, "Diametre", 0)
        Dim isolant = Valeur(p, "EpaisseurIsolant", 0)
        Dim lambda = Valeur(p, "Lambda", 0.04)
        If diametre > 0 AndAlso isolant > 0 AndAlso lambda > 0 Then
            UATuyaux = 2 * PI * lambda * longueur / Log((diametre + 2 * isolant) / diametre)
        ElseIf diametre > 0 Then
            UATuyaux = 10 * PI * diametre * longueur           ' tuyau nu, 10 W/(m².K)
        End If
        DTEchangeur = Valeur(p, "DTech", 3)                    ' pincement de l'échangeur [K]
        DTBoucle = Valeur(p, "DTsol", 22.1)                    ' écart entrée/sortie capteurs [K]

        'ballon : cylindre de volume et hauteur donnés, isolant écrit en m (mm / 1000)
        Dim volume = Max(0.001, ValeurObligatoire(p, "VolumeTank"))
        Dim hauteur = Valeur(p, "Height", 0)
        If hauteur <= 0 Then hauteur = (4 * volume / PI) ^ (1 / 3)
        Dim diametreBallon = Sqrt(4 * volume / (PI * hauteur))
        Dim surfaceBallon = PI * diametreBallon * hauteur + PI * diametreBallon ^ 2 / 2
        Dim isolantBallon = Valeur(p, "EpaisseurIsolantTank", 0)
        Dim lambdaBallon = Valeur(p, "LambdaTank", 0.04)
        UABallon = If(isolantBallon > 0 AndAlso lambdaBallon > 0, lambdaBallon / isolantBallon, 5) * surfaceBallon
        CBallon = volume * 1000 * CapaciteEau                  ' Wh/K
        'températures écrites en K
        TInitiale = Valeur(p, "TemperatureINI", 293.15) - 273.15
        TAmbiance = Valeur(p, "TemperatureAMB", 293.15) - 273.15
        TMax = Valeur(p, "TemperatureMAX", 373.15) - 273.15

        Bois = New Chaudiere(p, "1")
        Gaz = New Chaudiere(p, "2")
    End Sub

    ''' <summary>
    ''' Simule de debut à fin par pas de pas secondes. Rend une ligne par fin de mois : le temps
    ''' puis les 13 cumuls depuis le début de l'année (énergies en kWh, Surchauffe en h, CO2 en kg).
    ''' Un mois qui finit après fin répète les cumuls atteints à fin.
    ''' </summary>
    Public Function Simuler(ByVal debut As Double, ByVal fin As Double, ByVal pas As Double) As List(Of Double())
        If pas <= 0 OrElse fin <= debut Then
            Throw New ArgumentException("bloc d'expérience incohérent : StartTime " & debut & ", StopTime " & fin & ", Increment " & pas)
        End If
        Dim cumuls(12) As Double
        Dim lignes As New List(Of Double())
        Dim tBallon = TInitiale
        Dim mois = 0, finDeMois = 0.0, t = debut

        Do
            'lignes des mois terminés
            Do While mois < 12
                finDeMois = 86400.0 * FinsDeMois(mois)
                If finDeMois > t + 0.001 AndAlso t < fin - 0.001 Then Exit Do
                Dim ligne(13) As Double
                ligne(0) = finDeMois
                For j = 0 To 12
                    ligne(j + 1) = If(j = 11 OrElse j = 12, cumuls(j), cumuls(j) / 1000)
                Next
                lignes.Add(ligne)
                mois += 1
            Loop
            If mois >= 12 OrElse t >= fin - 0.001 Then Exit Do
            Dim dt = Min(pas, Min(fin, finDeMois) - t)
            PasDeTemps(t, dt, tBallon, cumuls)
            t += dt
        Loop
        Return lignes
    End Function

    ''' <summary>
    ''' Un pas de temps. cumuls (Wh sauf indication) : 0 Irr, 1 Capteur, 2 solaire effectif, 3 utile,
    ''' 4 appoint, 5 bois, 6 gaz, 7 fournie, 8 pertes ballon, 9 pertes tuyaux, 10 besoin,
    ''' 11 surchauffe (h), 12 CO2 évité (kg).
    ''' </summary>
    Private Sub PasDeTemps(ByVal t As Double, ByVal dt As Double, ByRef tBallon As Double, ByVal cumuls As Double())
        Dim tMilieu = t + dt / 2
        Dim h = CInt(Floor(tMilieu / 3600)) Mod Min(Meteo.IrradGlob.Length, Besoin.Debit.Length)
        Dim dtH = dt / 3600
        Dim tExt = Meteo.TempExt(h)

        'rayonnement sur le plan des capteurs
        Dim gDirect, gDiffus, incidence As Double
        RayonnementIncline(tMilieu, Meteo.IrradGlob(h), Meteo.IrradDiff(h), gDirect, gDiffus, incidence)

        'captation : eta0·K·G - a1·ΔT - a2·ΔT², ΔT = température moyenne capteur - extérieur
        Dim ecart = tBallon + DTEchangeur + DTBoucle / 2 - tExt
        Dim pCapteur = Surface * (Eta0 * (FacteurAngle(incidence) * gDirect + FacteurAngle(60) * gDiffus) -
                                  A1 * ecart - A2 * ecart * Abs(ecart))
        Dim pTuyaux = UATuyaux * Max(0, ecart)
        If pCapteur <= pTuyaux Then
            pCapteur = 0                                       ' pompe arrêtée
            pTuyaux = 0
        End If
        Dim eEntree = (pCapteur - pTuyaux) * dtH

        'pertes du ballon vers le local
        Dim ePertesBallon = UABallon * Max(0, tBallon - TAmbiance) * dtH

        'réseau : l'eau de retour traverse le ballon et en sort au plus à la température de départ
        Dim tRetour = Besoin.Tretour(h)
        Dim cDebit = Besoin.Debit(h) * CapaciteEau             ' W/K
        Dim eBesoin = cDebit * Max(0, Besoin.Tdepart(h) - tRetour) * dtH
        Dim eUtile = 0.0
        If tBallon > tRetour AndAlso cDebit > 0 Then
            eUtile = Min(eBesoin, CBallon * (tBallon - tRetour) * (1 - Exp(-cDebit * dtH / CBallon)))
        End If

        'bilan du ballon ; au-delà de sa température maximale le solaire est perdu (surchauffe)
        tBallon += (eEntree - ePertesBallon - eUtile) / CBallon
        Dim eJetee = 0.0
        If tBallon > TMax Then
            eJetee = Min(eEntree, (tBallon - TMax) * CBallon)
            tBallon = TMax
            cumuls(11) += dtH
        End If

        'appoints : bois puis gaz, hors maintenance, dans la limite de leur puissance
        Dim boisDispo = Bois.Disponible(tMilieu), gazDispo = Gaz.Disponible(tMilieu)
        Dim eReste = eBesoin - eUtile
        Dim eBois = If(boisDispo, Min(eReste, Bois.Pmax * dtH), 0.0)
        Dim eGaz = If(gazDispo, Min(eReste - eBois, Gaz.Pmax * dtH), 0.0)
        'CO2 évité : combustible que les appoints auraient brûlé sans le solaire
        Dim eBoisSansSolaire = If(boisDispo, Min(eBesoin, Bois.Pmax * dtH), 0.0)
        Dim eGazSansSolaire = If(gazDispo, Min(eBesoin - eBoisSansSolaire, Gaz.Pmax * dtH), 0.0)
        Dim co2 = (eBoisSansSolaire - eBois) / 1000 / Bois.Rendement * Bois.CO2 +
                  (eGazSansSolaire - eGaz) / 1000 / Gaz.Rendement * Gaz.CO2

        cumuls(0) += (gDirect + gDiffus) * Surface * dtH
        cumuls(1) += pCapteur * dtH
        cumuls(2) += eEntree - eJetee
        cumuls(3) += eUtile
        cumuls(4) += eBois + eGaz
        cumuls(5) += eBois
        cumuls(6) += eGaz
        cumuls(7) += eUtile + eBois + eGaz
        cumuls(8) += ePertesBallon
        cumuls(9) += pTuyaux * dtH
        cumuls(10) += eBesoin
        cumuls(12) += co2
    End Sub

    ''' <summary>
    ''' Position du soleil (déclinaison et équation du temps en série de Fourier) et rayonnement
    ''' sur le plan incliné : direct, diffus isotrope et réfléchi par le sol. t en s d'heure légale
    ''' d'hiver depuis le 1er janvier 0 h.
    ''' </summary>
    Private Sub RayonnementIncline(ByVal t As Double, ByVal gGlobal As Double, ByVal gDiffusHoriz As Double,
                                   ByRef gDirect As Double, ByRef gDiffus As Double, ByRef incidence As Double)
        Dim b = 2 * PI * Floor((t Mod DureeAnnee) / 86400) / 365
        Dim decl = 0.006918 - 0.399912 * Cos(b) + 0.070257 * Sin(b) - 0.006758 * Cos(2 * b) +
                   0.000907 * Sin(2 * b) - 0.002697 * Cos(3 * b) + 0.00148 * Sin(3 * b)
        Dim equationTemps = 229.2 * (0.000075 + 0.001868 * Cos(b) - 0.032077 * Sin(b) -
                                     0.014615 * Cos(2 * b) - 0.04089 * Sin(2 * b))        ' min
        Dim heureSolaire = (t Mod 86400) / 3600 + (Longitude - Fuseau / 240) / 15 + equationTemps / 60
        Dim w = (heureSolaire - 12) * 15 * Deg
        Dim phi = Latitude * Deg, beta = Inclinaison * Deg, gamma = Orientation * Deg

        Dim cosZenith = Cos(phi) * Cos(decl) * Cos(w) + Sin(phi) * Sin(decl)
        Dim cosIncidence = Sin(decl) * Sin(phi) * Cos(beta) - Sin(decl) * Cos(phi) * Sin(beta) * Cos(gamma) +
                           Cos(decl) * Cos(phi) * Cos(beta) * Cos(w) +
                           Cos(decl) * Sin(phi) * Sin(beta) * Cos(gamma) * Cos(w) +
                           Cos(decl) * Sin(beta) * Sin(gamma) * Sin(w)
        incidence = Acos(Max(-1, Min(1, cosIncidence))) / Deg

        Dim direct = gGlobal - gDiffusHoriz, diffus = gDiffusHoriz
        If cosZenith < 0.087 Then                              ' soleil à moins de 5° : tout en diffus
            diffus = gGlobal
            direct = 0
        End If
        gDirect = If(direct > 0 AndAlso cosIncidence > 0, direct * Min(cosIncidence / cosZenith, 5), 0.0)
        gDiffus = diffus * (1 + Cos(beta)) / 2 + gGlobal * AlbedoSol * (1 - Cos(beta)) / 2
    End Sub

    ''' <summary>
    ''' Facteur d'angle d'incidence : interpolation dans la table K_thetaL, sinon loi en b0,
    ''' sinon 1.
    ''' </summary>
    Private Function FacteurAngle(ByVal theta As Double) As Double
        If theta >= 90 Then Return 0
        If TableAngles.Count >= 2 Then
            If theta <= TableAngles(0) Then Return TableK(0)
            For i = 1 To TableAngles.Count - 1
                If theta <= TableAngles(i) Then
                    Dim f = (theta - TableAngles(i - 1)) / (TableAngles(i) - TableAngles(i - 1))
                    Return TableK(i - 1) + f * (TableK(i) - TableK(i - 1))
                End If
            Next
            Return TableK(TableK.Count - 1)
        End If
        If B0 > 0 Then Return Max(0, 1 - B0 * (1 / Cos(theta * Deg) - 1))
        Return 1
    End Function

End Class
