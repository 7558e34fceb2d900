Imports OcaSim.Utilitaires
Imports System.IO
Imports System.Math
Imports System.Timers
Imports System.Xml.Serialization
Imports System.Text
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Procedures"

    ''' <summary>
    ''' This builds hourly vectors for indices 0..8760 from the weather file and the monthly figures
    ''' in Project.Reseau. It writes Besoin.txt, Tsol.txt and DonneesReseau.txt into
    ''' Directory_Calcul and fills the charts. The arrays are sized 9000 so that writes at index + 1
    ''' stay in bounds.
    ''' </summary>
    Private Sub Ecriture_fichier_ReseauCalcul()
        '------------------------------------------------------------------------------------
        'Ecriture des fichiers "calcul"
        '------------------------------------------------------------------------------------

        Dim OrdonneeOrigineDroite, OrdonneeOrigineDroiteC, CoefficientDirecteurT, CoefficientDirecteurTC As Single
        ' These hold the means, population covariance and population variance of the four
        ' return-law points: the three user points plus the computed break point. From them a
        ' least-squares slope and intercept are formed for each season. The set with the C suffix
        ' is the heating-season version, since that set is the one built from the C-suffixed
        ' Reseau fields.
        Dim CovarianceTG, CovarianceTGC, VarianceText, VarianceTextC As Single
        Dim TextMoyDernièresHeuresVar1, TextMoyDernièresHeuresVar1C, TmoyDernièresHeuresVar1, TmoyDernièresHeuresVar1C As Single

        '-----Profils horaires et coefficients mensuels
        Dim ProfilECS(25), ProfilChauffage(25), CoefMensuelECS(12) As Single
        ' Sum of the 24 hourly hot-water weights. It is built in the short loop after ProfilECS is
        ' filled and is passed, with the daily needs, to the call that builds hourly hot-water
        ' power. With the values set below it comes to about 24.
        Dim SommeProfilECS As Single

        '-----Coefficients mensuels
        Dim CoefChauffage1, CoefChauffage2, CoefChauffage3, CoefChauffage4, CoefChauffage5, CoefChauffage6, CoefChauffage7, CoefChauffage8, CoefChauffage9, CoefChauffage10, CoefChauffage11, CoefChauffage12 As Single
        ' One loss coefficient per month, built from the monthly Pertes inputs. They are passed on
        ' only outside Global mode, where CoefPertesGlobal takes their place.
        Dim CoefPertes1, CoefPertes2, CoefPertes3, CoefPertes4, CoefPertes5, CoefPertes6, CoefPertes7, CoefPertes8, CoefPertes9, CoefPertes10, CoefPertes11, CoefPertes12 As Single
        ' Global-mode loss figures: PertesGlobales is the annual loss amount and CoefPertesGlobal
        ' spreads it over the year's EcartT sum. Outside Global mode PertesGlobales is set to zero
        ' each hour.
        Dim CoefPertesGlobal, PertesGlobales As Single

        '-----Besoins mensuels
        Dim BesoinChauffageMensuel1, BesoinChauffageMensuel2, BesoinChauffageMensuel3, BesoinChauffageMensuel4, BesoinChauffageMensuel5, BesoinChauffageMensuel6, BesoinChauffageMensuel7, BesoinChauffageMensuel8, BesoinChauffageMensuel9, BesoinChauffageMensuel10, BesoinChauffageMensuel11, BesoinChauffageMensuel12 As Single
        ' Per-day hot-water share of the months that lie wholly outside heating, used only in
        ' Global mode. A month with any heating hour yields zero because of the EtatMois - 1
        ' factor applied to it.
        Dim ECSHorsChauffe1, ECSHorsChauffe2, ECSHorsChauffe3, ECSHorsChauffe4, ECSHorsChauffe5, ECSHorsChauffe6, ECSHorsChauffe7, ECSHorsChauffe8, ECSHorsChauffe9, ECSHorsChauffe10, ECSHorsChauffe11, ECSHorsChauffe12 As Single
        ' ECSJournalierMoyen is the mean daily hot-water need drawn from the months outside
        ' heating. It is reused to build the need of every month that has heating.
        Dim ECSJournalierMoyen, NbJoursHorsChauffe As Single
        ' Daily hot-water need for each month. These go, together with SommeProfilECS, to
        ' ValAnnuellesDepuisMensuelles3, which fills the hourly PuissanceECS.
        Dim BesoinECSJour1, BesoinECSJour2, BesoinECSJour3, BesoinECSJour4, BesoinECSJour5, BesoinECSJour6, BesoinECSJour7, BesoinECSJour8, BesoinECSJour9, BesoinECSJour10, BesoinECSJour11, BesoinECSJour12 As Single

        '-----Totaux mensuels
        Dim TotalChauffage1, TotalChauffage2, TotalChauffage3, TotalChauffage4, TotalChauffage5, TotalChauffage6, TotalChauffage7, TotalChauffage8, TotalChauffage9, TotalChauffage10, TotalChauffage11, TotalChauffage12 As Single
        ' Monthly totals of each hourly component. SommeMensuelle fills each one, and each is then
        ' divided by 1000 so that it sits on the same scale as the monthly inputs, which were
        ' multiplied by 1000 on the way in.
        Dim TotalECS1, TotalECS2, TotalECS3, TotalECS4, TotalECS5, TotalECS6, TotalECS7, TotalECS8, TotalECS9, TotalECS10, TotalECS11, TotalECS12 As Single
        Dim TotalUsage1, TotalUsage2, TotalUsage3, TotalUsage4, TotalUsage5, TotalUsage6, TotalUsage7, TotalUsage8, TotalUsage9, TotalUsage10, TotalUsage11, TotalUsage12 As Single
        Dim TotalPertes1, TotalPertes2, TotalPertes3, TotalPertes4, TotalPertes5, TotalPertes6, TotalPertes7, TotalPertes8, TotalPertes9, TotalPertes10, TotalPertes11, TotalPertes12 As Single
        Dim TotalReseau1, TotalReseau2, TotalReseau3, TotalReseau4, TotalReseau5, TotalReseau6, TotalReseau7, TotalReseau8, TotalReseau9, TotalReseau10, TotalReseau11, TotalReseau12 As Single

        ' Receives the weather file's header fields from LectureFichierMeteo; nothing else in this
        ' method reads it.
        Dim EnteteMeteo(12) As String

        ' k serves three separate jobs: the row index in the monthly amplitude loops, the signed
        ' remainder that picks the heating profile slot, and the inner index of the load-duration
        ' search. Each use assigns k before reading it, so no value carries over from one job to
        ' the next.
        Dim IndiceHeurePAC, k, IndiceProfil, Iteration As Integer
        ' Holds one output line at a time for the three text files.
        Dim ligne As String

        '-----Températures extérieures mensuelles
        Dim TextMin1, TextMin2, TextMin3, TextMin4, TextMin5, TextMin6, TextMin7, TextMin8, TextMin9, TextMin10, TextMin11, TextMin12 As Single
        ' Monthly extremes of outdoor temperature, each taken over its month's fixed block of
        ' weather rows. Half of their difference gives the TextAmplitude values.
        Dim TextMax1, TextMax2, TextMax3, TextMax4, TextMax5, TextMax6, TextMax7, TextMax8, TextMax9, TextMax10, TextMax11, TextMax12 As Single
        Dim TextAmplitude1, TextAmplitude2, TextAmplitude3, TextAmplitude4, TextAmplitude5, TextAmplitude6, TextAmplitude7, TextAmplitude8, TextAmplitude9, TextAmplitude10, TextAmplitude11, TextAmplitude12 As Single
        ' TextAmplitudeMoy and TextMoyAnnuelle are the only weather-derived inputs to the
        ' ground-temperature formula in the passes.
        Dim TextAmplitudeMoy, TextMoyAnnuelle As Single
        ' Running extremes kept over all hours of both passes. After the passes, TeauFroideMin,
        ' TsolMin and the three maximum powers supply the hour-0 row.
        Dim TeauFroideMin, TsolMin, PuissancePertesMax, PuissanceUsageMax, PuissanceECSMax As Single

        '-----Jours par mois
        Dim NbJoursMois1, NbJoursMois2, NbJoursMois3, NbJoursMois4, NbJoursMois5, NbJoursMois6, NbJoursMois7, NbJoursMois8, NbJoursMois9, NbJoursMois10, NbJoursMois11, NbJoursMois12 As Single
        ' Heating-day counts per month from NbJoursChauffeParMois. They only decide whether a
        ' month's heating coefficient is computed or set to zero.
        Dim NbJoursChauffe1, NbJoursChauffe2, NbJoursChauffe3, NbJoursChauffe4, NbJoursChauffe5, NbJoursChauffe6, NbJoursChauffe7, NbJoursChauffe8, NbJoursChauffe9, NbJoursChauffe10, NbJoursChauffe11, NbJoursChauffe12 As Single

        '-----Lois d'eau du réseau
        Dim A1TdepC, A1Tdep, A1Tret1C, A2Tret2C, A3Tret3C, A1Tret1, A2Tret2, A3Tret3 As Single
        ' Intercepts paired with the slopes on the previous line, one per segment and season. Each
        ' is computed from a point that lies on its own segment, so neighbouring segments meet
        ' exactly at their shared points.
        Dim OrdonneeOrigineTdepC, OrdonneeOrigineTdep, OrdonneeOrigineTret1C, OrdonneeOrigineTret2C, OrdonneeOrigineTret3C, OrdonneeOrigineTret1, OrdonneeOrigineTret2, OrdonneeOrigineTret3 As Single
        ' Break point of the three-segment return law, placed between points 1 and 2. It lies one
        ' third of the way from point 2 toward point 1 in outdoor temperature and one fifth of the
        ' way in return temperature.
        Dim TextMoyVar1C, TextMoyVar1, TmoyVar3C, TmoyVar3 As Single

        '-----Etat de chauffage mensuel
        Dim SommeEtat1, SommeEtat2, SommeEtat3, SommeEtat4, SommeEtat5, SommeEtat6, SommeEtat7, SommeEtat8, SommeEtat9, SommeEtat10, SommeEtat11, SommeEtat12 As Single
        ' Indexed 1 to 12 with index 0 unused. After flooring, each entry is 1 or 2.
        Dim EtatMois(12) As Single

        ' SommeEcartT and SommeTeauFroide are reset at the start of each pass. SommeEcartT feeds
        ' the Global loss coefficient and SommeTeauFroide feeds the annual cold-water mean.
        Dim SommeEcartT, SommeTeauFroide, TeauFroideMoyAnnuelle As Single
        ' Monthly degree-hour sums; each one is the denominator of its month's heating
        ' coefficient.
        Dim SommeDegresHeures1, SommeDegresHeures2, SommeDegresHeures3, SommeDegresHeures4, SommeDegresHeures5, SommeDegresHeures6, SommeDegresHeures7, SommeDegresHeures8, SommeDegresHeures9, SommeDegresHeures10, SommeDegresHeures11, SommeDegresHeures12 As Single
        ' These first receive monthly sums and are divided into monthly means afterwards, so they
        ' hold means only after the division block.
        Dim TeauFroideMoy1, TeauFroideMoy2, TeauFroideMoy3, TeauFroideMoy4, TeauFroideMoy5, TeauFroideMoy6, TeauFroideMoy7, TeauFroideMoy8, TeauFroideMoy9, TeauFroideMoy10, TeauFroideMoy11, TeauFroideMoy12 As Single
        ' Monthly EcartT sums; each one is the denominator of its month's loss coefficient.
        Dim SommeEcartT1, SommeEcartT2, SommeEcartT3, SommeEcartT4, SommeEcartT5, SommeEcartT6, SommeEcartT7, SommeEcartT8, SommeEcartT9, SommeEcartT10, SommeEcartT11, SommeEcartT12 As Single

        '-----Vecteurs horaires
        Dim JourMatrice(9000), EtatChauffageMatrice(9000), TeauFroide(9000), TextMatrice(9000), TsolMatrice(9000), TdepMatrice(9000), TretMatrice(9000), TretourReseauMatrice(9000), EcartTMatrice(9000), DegresHeures(9000) As Single
        ' Component powers per hour. PuissanceReseau is their sum and PuissanceReseauTriee is a
        ' copy of it that gets sorted for the load-duration curve.
        Dim PuissancePertes(9000), UsageFixeMatrice(9000), UsageDisponibleMatrice(9000), PuissanceUsage(9000), PuissanceECS(9000), PuissanceChauffage(9000), PuissanceReseau(9000), DebitReseau(9000), PuissanceReseauTriee(9000) As Single
        ' Two-dimensional arrays: the second index picks the column, with 0 for losses, 1 for
        ' fixed use, 2 for hot water, 3 for heating and 4 for the network total.
        Dim PuissancesMatrice(9000, 5), PuissancesTriees(9000, 5) As Single

        '------Initialisation des vecteurs Jour et Etat de chauffage
        For IndiceHeurePAC = 0 To 8760
            ' Every entry from 0 to 8760 is rewritten inside the passes, so these starting values
            ' matter only above index 8760.
            JourMatrice(IndiceHeurePAC) = 0
            ' State 1 means heating and 2 means outside heating, and every test in this method
            ' uses that pair. 1 is only the default until each hour is classified.
            EtatChauffageMatrice(IndiceHeurePAC) = 1
        Next

        ' Reset because the annual mean is built below by accumulation.
        TextMoyAnnuelle = 0
        ' Minimum sentinels start at 100 and maximum sentinels at -100, so the first reading
        ' replaces them. This holds only for values inside ±100.
        TextMin1 = 100
        TextMin2 = 100
        TextMin3 = 100
        TextMin4 = 100
        TextMin5 = 100
        TextMin6 = 100
        TextMin7 = 100
        TextMin8 = 100
        TextMin9 = 100
        TextMin10 = 100
        TextMin11 = 100
        TextMin12 = 100
        TextMax1 = -100
        TextMax2 = -100
        TextMax3 = -100
        TextMax4 = -100
        TextMax5 = -100
        TextMax6 = -100
        TextMax7 = -100
        TextMax8 = -100
        TextMax9 = -100
        TextMax10 = -100
        TextMax11 = -100
        TextMax12 = -100
        ' TeauFroideMin and TsolMin are never reset between passes, and neither are the maxima
        ' that start at -100 below. The extremes are therefore taken over both passes together.
        TeauFroideMin = 100
        TsolMin = 100
        PuissancePertesMax = -100
        PuissanceUsageMax = -100
        PuissanceECSMax = -100
        ' Reset before the 24 weights are added up in the loop below.
        SommeProfilECS = 0

        '-----Profils horaires ECS
        ProfilECS(0) = 0.44294167
        ' Hours 0 to 23 of the hot-water profile. Added up in the following loop, the 24 weights
        ' come to about 24, so their mean is 1. Slots 24 and 25 stay at zero.
        ProfilECS(1) = 0.43294168
        ProfilECS(2) = 0.43294168
        ProfilECS(3) = 0.43294168
        ProfilECS(4) = 0.43294168
        ProfilECS(5) = 1.8720417
        ProfilECS(6) = 1.8720417
        ProfilECS(7) = 1.2929417
        ProfilECS(8) = 0.8629417
        ProfilECS(9) = 1.2929417
        ProfilECS(10) = 1.7329416
        ProfilECS(11) = 0.43294168
        ProfilECS(12) = 0.8629417
        ProfilECS(13) = 0.8629417
        ProfilECS(14) = 0.8629417
        ProfilECS(15) = 0.43294168
        ProfilECS(16) = 1.7329416
        ProfilECS(17) = 0.8629417
        ProfilECS(18) = 1.8720417
        ProfilECS(19) = 1.8720417
        ProfilECS(20) = 1.8059417
        ProfilECS(21) = 0.43294168
        ProfilECS(22) = 0.43294168
        ProfilECS(23) = 0.43294168

        ' IndiceHeurePAC is borrowed here as a 0 to 23 counter before it becomes the hour-of-year
        ' index.
        For IndiceHeurePAC = 0 To 23
            SommeProfilECS = SommeProfilECS + ProfilECS(IndiceHeurePAC)
        Next

        '-----Coefficients mensuels ECS

        CoefMensuelECS(1) = 1.13
        ' Index 0 stays at zero. The twelve factors add up to 12, so they average 1 over the year.
        ' In Global mode they scale the hot-water share month by month.
        CoefMensuelECS(2) = 1.11
        CoefMensuelECS(3) = 1.04
        CoefMensuelECS(4) = 1.04
        CoefMensuelECS(5) = 1
        CoefMensuelECS(6) = 0.93
        CoefMensuelECS(7) = 0.8
        CoefMensuelECS(8) = 0.74
        CoefMensuelECS(9) = 0.98
        CoefMensuelECS(10) = 1
        CoefMensuelECS(11) = 1.09
        CoefMensuelECS(12) = 1.14

        '-----Profils horaires chauffage

        ProfilChauffage(24) = 1.045
        ' Slot 24 is set first and slots 1 to 23 follow. Slot 0 is never assigned, and the profile
        ' slot computed in the passes never reads it. The 24 values add up to 24.0, so the heating
        ' profile also averages 1 over a day.
        ProfilChauffage(1) = 0.88
        ProfilChauffage(2) = 0.94
        ProfilChauffage(3) = 1.085
        ProfilChauffage(4) = 1.235
        ProfilChauffage(5) = 1.33
        ProfilChauffage(6) = 1.36
        ProfilChauffage(7) = 1.335
        ProfilChauffage(8) = 1.255
        ProfilChauffage(9) = 1.15
        ProfilChauffage(10) = 1.04
        ProfilChauffage(11) = 0.95
        ProfilChauffage(12) = 0.89
        ProfilChauffage(13) = 0.86
        ProfilChauffage(14) = 0.865
        ProfilChauffage(15) = 0.895
        ProfilChauffage(16) = 0.935
        ProfilChauffage(17) = 0.965
        ProfilChauffage(18) = 0.96
        ProfilChauffage(19) = 0.92
        ProfilChauffage(20) = 0.845
        ProfilChauffage(21) = 0.755
        ProfilChauffage(22) = 0.7
        ProfilChauffage(23) = 0.805

        '-----Nombre de jours par mois

        NbJoursMois("Janvier", 1, NbJoursMois1)
        NbJoursMois("Février", 1, NbJoursMois2)
        NbJoursMois("Mars", 1, NbJoursMois3)
        NbJoursMois("Avril", 1, NbJoursMois4)
        NbJoursMois("Mai", 1, NbJoursMois5)
        NbJoursMois("Juin", 1, NbJoursMois6)
        NbJoursMois("Juillet", 1, NbJoursMois7)
        NbJoursMois("Août", 1, NbJoursMois8)
        NbJoursMois("Septembre", 1, NbJoursMois9)
        NbJoursMois("Octobre", 1, NbJoursMois10)
        NbJoursMois("Novembre", 1, NbJoursMois11)
        NbJoursMois("Décembre", 1, NbJoursMois12)

        '-------------------
        'Lecture du fichier météo
        '-------------------

        Me.Project.Meteo.fichier = Meteos(StationMeteo.SelectedIndex).fichier

        ' The file picked in StationMeteo is stored on the project and opened from the Meteo
        ' folder under Directory_Data. The same StationMeteo index later supplies TextBase for
        ' hour 0.
        FileNameMeteo = Directory_Data & "\Meteo\" & Me.Project.Meteo.fichier
        ' Column 4 of TableauMeteo is read as outdoor temperature and column 6 as cold-water
        ' temperature, for rows 0..8761.
        Call LectureFichierMeteo(FileNameMeteo, FichierMeteo_Nom, FichierMeteo_Latitude, FichierMeteo_TempExtMoy, FichierMeteo_IrradGlobTot, TableauMeteo, EnteteMeteo, NbLigneMeteo, NbColonneMeteo, MessageMeteo)

        '----Lecture du paramètre Mois début d'usage du réseau

        DebMois = Me.Project.Reseau.DebM

        ' Here the second argument, DebNb, receives a value. It is added to DebJ to give
        ' HeatingStart, a day number that is compared against JourMatrice.
        NbJoursMois(DebMois, DebNb, DebJourparMois)

        '----Lecture du paramètre Mois fin d'usage du réseau

        FinMois = Me.Project.Reseau.FinM

        ' FinNb plays the same role for the end day and gives HeatingStop.
        NbJoursMois(FinMois, FinNb, FinJourparMois)

        '-----Jours de début et de fin de chauffage

        Me.Project.Reseau.HeatingStart = Me.Project.Reseau.DebJ + DebNb
        ' Both limits are stored on Project.Reseau and compared with the day number of every hour
        ' in the passes. Their order decides whether the heating season wraps around the new year.
        Me.Project.Reseau.HeatingStop = Me.Project.Reseau.FinJ + FinNb

        '-----Points intermédiaires des lois d'eau (chauffage et hors chauffage)

        TextMoyVar1C = Me.Project.Reseau.TretextVar2C - (1 / 3) * (Me.Project.Reseau.TretextVar2C - Me.Project.Reseau.TretextVar1C)
        ' Example: return points (-10, 50) and (5, 35) give TextMoyVar1C = 5 - 15 / 3 = 0 and
        ' TmoyVar3C = 35 + 3 = 38, so the break point is (0, 38).
        TmoyVar3C = Me.Project.Reseau.TretVar2C - (1 / 5) * (Me.Project.Reseau.TretVar2C - Me.Project.Reseau.TretVar1C)

        ' Same construction for the non-heating law, built from TretextVar1, TretextVar2, TretVar1
        ' and TretVar2.
        TextMoyVar1 = Me.Project.Reseau.TretextVar2 - (1 / 3) * (Me.Project.Reseau.TretextVar2 - Me.Project.Reseau.TretextVar1)
        TmoyVar3 = Me.Project.Reseau.TretVar2 - (1 / 5) * (Me.Project.Reseau.TretVar2 - Me.Project.Reseau.TretVar1)

        '-----Variables intermediaires pour interpolation linéaire 

        A1TdepC = (Me.Project.Reseau.TdepVar2C - Me.Project.Reseau.TdepVar1C) / (Me.Project.Reseau.TdepextVar2C - Me.Project.Reseau.TdepextVar1C)
        ' Slope of the supply law from its two points. If both points share one outdoor
        ' temperature, the Single division gives infinity or NaN instead of raising an error.
        A1Tdep = (Me.Project.Reseau.TdepVar2 - Me.Project.Reseau.TdepVar1) / (Me.Project.Reseau.TdepextVar2 - Me.Project.Reseau.TdepextVar1)
        ' The intercept makes the line pass through point 1, and the slope then carries it through
        ' point 2 as well.
        OrdonneeOrigineTdepC = Me.Project.Reseau.TdepVar1C - A1TdepC * Me.Project.Reseau.TdepextVar1C
        OrdonneeOrigineTdep = Me.Project.Reseau.TdepVar1 - A1Tdep * Me.Project.Reseau.TdepextVar1

        ' There are three return segments: point 1 to the break point, the break point to point 2,
        ' and point 2 to point 3. Each intercept is taken from a point lying on its own segment.
        A1Tret1C = (TmoyVar3C - Me.Project.Reseau.TretVar1C) / (TextMoyVar1C - Me.Project.Reseau.TretextVar1C)
        A2Tret2C = (Me.Project.Reseau.TretVar2C - TmoyVar3C) / (Me.Project.Reseau.TretextVar2C - TextMoyVar1C)
        A3Tret3C = (Me.Project.Reseau.TretVar3C - Me.Project.Reseau.TretVar2C) / (Me.Project.Reseau.TretextVar3C - Me.Project.Reseau.TretextVar2C)
        A1Tret1 = (TmoyVar3 - Me.Project.Reseau.TretVar1) / (TextMoyVar1 - Me.Project.Reseau.TretextVar1)
        A2Tret2 = (Me.Project.Reseau.TretVar2 - TmoyVar3) / (Me.Project.Reseau.TretextVar2 - TextMoyVar1)
        A3Tret3 = (Me.Project.Reseau.TretVar3 - Me.Project.Reseau.TretVar2) / (Me.Project.Reseau.TretextVar3 - Me.Project.Reseau.TretextVar2)

        ' Example with the points above: segment 1 has slope (38 - 50) / (0 + 10) = -1.2 and
        ' intercept 50 - 12 = 38. Segment 2 has slope (35 - 38) / 5 = -0.6 and intercept 35 + 3 =
        ' 38. Both give 38 at 0 °C, so the law is continuous at the break point.
        OrdonneeOrigineTret1C = Me.Project.Reseau.TretVar1C - A1Tret1C * Me.Project.Reseau.TretextVar1C
        OrdonneeOrigineTret2C = Me.Project.Reseau.TretVar2C - A2Tret2C * Me.Project.Reseau.TretextVar2C
        OrdonneeOrigineTret3C = Me.Project.Reseau.TretVar3C - A3Tret3C * Me.Project.Reseau.TretextVar3C
        OrdonneeOrigineTret1 = Me.Project.Reseau.TretVar1 - A1Tret1 * Me.Project.Reseau.TretextVar1
        OrdonneeOrigineTret2 = Me.Project.Reseau.TretVar2 - A2Tret2 * Me.Project.Reseau.TretextVar2
        OrdonneeOrigineTret3 = Me.Project.Reseau.TretVar3 - A3Tret3 * Me.Project.Reseau.TretextVar3

        '-----Droite de régression en période de chauffage

        TextMoyDernièresHeuresVar1C = (Me.Project.Reseau.TretextVar1C + Me.Project.Reseau.TretextVar2C + Me.Project.Reseau.TretextVar3C + TextMoyVar1C) / 4
        ' The means are taken over the four points, and the covariance and variance below divide
        ' by 4, giving population figures. The slope is their ratio, and the intercept makes the
        ' line pass through the mean point. If all four outdoor temperatures are equal, the
        ' variance is zero and the slope becomes infinite or NaN.
        TmoyDernièresHeuresVar1C = (Me.Project.Reseau.TretVar1C + Me.Project.Reseau.TretVar2C + Me.Project.Reseau.TretVar3C + TmoyVar3C) / 4
        CovarianceTGC = ((Me.Project.Reseau.TretextVar1C - TextMoyDernièresHeuresVar1C) * (Me.Project.Reseau.TretVar1C - TmoyDernièresHeuresVar1C) + (Me.Project.Reseau.TretextVar2C - TextMoyDernièresHeuresVar1C) * (Me.Project.Reseau.TretVar2C - TmoyDernièresHeuresVar1C) + (Me.Project.Reseau.TretextVar3C - TextMoyDernièresHeuresVar1C) * (Me.Project.Reseau.TretVar3C - TmoyDernièresHeuresVar1C) + (TextMoyVar1C - TextMoyDernièresHeuresVar1C) * (TmoyVar3C - TmoyDernièresHeuresVar1C)) / 4
        VarianceTextC = ((Me.Project.Reseau.TretextVar1C - TextMoyDernièresHeuresVar1C) ^ 2 + (Me.Project.Reseau.TretextVar2C - TextMoyDernièresHeuresVar1C) ^ 2 + (Me.Project.Reseau.TretextVar3C - TextMoyDernièresHeuresVar1C) ^ 2 + (TextMoyVar1C - TextMoyDernièresHeuresVar1C) ^ 2) / 4
        CoefficientDirecteurTC = CovarianceTGC / VarianceTextC
        OrdonneeOrigineDroiteC = TmoyDernièresHeuresVar1C - CoefficientDirecteurTC * TextMoyDernièresHeuresVar1C

        '-----Droite de régression hors période de chauffage

        TextMoyDernièresHeuresVar1 = (Me.Project.Reseau.TretextVar1 + Me.Project.Reseau.TretextVar2 + Me.Project.Reseau.TretextVar3 + TextMoyVar1) / 4
        ' Same least-squares fit for the non-heating points.
        TmoyDernièresHeuresVar1 = (Me.Project.Reseau.TretVar1 + Me.Project.Reseau.TretVar2 + Me.Project.Reseau.TretVar3 + TmoyVar3) / 4
        CovarianceTG = ((Me.Project.Reseau.TretextVar1 - TextMoyDernièresHeuresVar1) * (Me.Project.Reseau.TretVar1 - TmoyDernièresHeuresVar1) + (Me.Project.Reseau.TretextVar2 - TextMoyDernièresHeuresVar1) * (Me.Project.Reseau.TretVar2 - TmoyDernièresHeuresVar1) + (Me.Project.Reseau.TretextVar3 - TextMoyDernièresHeuresVar1) * (Me.Project.Reseau.TretVar3 - TmoyDernièresHeuresVar1) + (TextMoyVar1 - TextMoyDernièresHeuresVar1) * (TmoyVar3 - TmoyDernièresHeuresVar1)) / 4
        VarianceText = ((Me.Project.Reseau.TretextVar1 - TextMoyDernièresHeuresVar1) ^ 2 + (Me.Project.Reseau.TretextVar2 - TextMoyDernièresHeuresVar1) ^ 2 + (Me.Project.Reseau.TretextVar3 - TextMoyDernièresHeuresVar1) ^ 2 + (TextMoyVar1 - TextMoyDernièresHeuresVar1) ^ 2) / 4
        CoefficientDirecteurT = CovarianceTG / VarianceText
        OrdonneeOrigineDroite = TmoyDernièresHeuresVar1 - CoefficientDirecteurT * TextMoyDernièresHeuresVar1

        '-----Amplitudes mensuelles de la température extérieure

        For k = 1 To 744

            ' The string is converted back to Single for the comparison and the assignment. Both
            ' conversions go through the current culture's number format.
            If Convert.ToString(TableauMeteo(k, 4)) < TextMin1 Then
                ' January covers rows 1 to 744, that is 31 days of 24 hours. Row 0 belongs to no
                ' month in these amplitude loops.
                TextMin1 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax1 Then
                TextMax1 = Convert.ToString(TableauMeteo(k, 4))
            End If

            ' Recomputed at every row, but only the value left after the month's last row counts.
            ' Example: a January minimum of -6 and a maximum of 12 give 9.
            TextAmplitude1 = (TextMax1 - TextMin1) / 2

        Next

        ' February spans rows 745 to 1416, which is 672 rows or 28 days. The blocks therefore
        ' describe a 365-day year ending at row 8760.
        For k = 745 To 1416

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin2 Then
                TextMin2 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax2 Then
                TextMax2 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude2 = (TextMax2 - TextMin2) / 2

        Next

        ' Each later block starts one row after the previous one ends and holds 24 times the
        ' month's days: March 744, April 720, May 744, June 720, July and August 744 each,
        ' September 720, October 744, November 720, December 744.
        For k = 1417 To 2160

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin3 Then
                TextMin3 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax3 Then
                TextMax3 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude3 = (TextMax3 - TextMin3) / 2
        Next

        For k = 2161 To 2880

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin4 Then
                TextMin4 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax4 Then
                TextMax4 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude4 = (TextMax4 - TextMin4) / 2
        Next

        For k = 2881 To 3624

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin5 Then
                TextMin5 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax5 Then
                TextMax5 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude5 = (TextMax5 - TextMin5) / 2

        Next

        For k = 3625 To 4344

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin6 Then
                TextMin6 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax6 Then
                TextMax6 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude6 = (TextMax6 - TextMin6) / 2

        Next

        For k = 4345 To 5088

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin7 Then
                TextMin7 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax7 Then
                TextMax7 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude7 = (TextMax7 - TextMin7) / 2
        Next

        For k = 5089 To 5832

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin8 Then
                TextMin8 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax8 Then
                TextMax8 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude8 = (TextMax8 - TextMin8) / 2
        Next

        For k = 5833 To 6552

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin9 Then
                TextMin9 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax9 Then
                TextMax9 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude9 = (TextMax9 - TextMin9) / 2

        Next

        For k = 6553 To 7296

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin10 Then
                TextMin10 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax10 Then
                TextMax10 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude10 = (TextMax10 - TextMin10) / 2

        Next

        For k = 7297 To 8016

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin11 Then
                TextMin11 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax11 Then
                TextMax11 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude11 = (TextMax11 - TextMin11) / 2
        Next

        ' December ends exactly at row 8760, so the twelve blocks cover rows 1 to 8760 with no gap
        ' or overlap.
        For k = 8017 To 8760

            If Convert.ToString(TableauMeteo(k, 4)) < TextMin12 Then
                TextMin12 = Convert.ToString(TableauMeteo(k, 4))
            End If

            If Convert.ToString(TableauMeteo(k, 4)) > TextMax12 Then
                TextMax12 = Convert.ToString(TableauMeteo(k, 4))
            End If

            TextAmplitude12 = (TextMax12 - TextMin12) / 2

        Next

        ' The 12 half-ranges are averaged, rounded and halved again, so the result is a quarter of
        ' the mean monthly range. Math.Round rounds ties to even. Example: a mean of 8.6 rounds to
        ' 9, giving 4.5, while 8.5 rounds to 8, giving 4.
        TextAmplitudeMoy = System.Math.Round((TextAmplitude1 + TextAmplitude2 + TextAmplitude3 + TextAmplitude4 + TextAmplitude5 + TextAmplitude6 + TextAmplitude7 + TextAmplitude8 + TextAmplitude9 + TextAmplitude10 + TextAmplitude11 + TextAmplitude12) / 12) / 2

        '-----Calcul de la température moyenne annuelle (Text)

        For IndiceHeurePAC = 0 To 8760
            ' Column 4 of rows 0 to 8760 is added up here, and the sum is divided by 8760 on the
            ' next line.
            TextMoyAnnuelle = TextMoyAnnuelle + TableauMeteo(IndiceHeurePAC, 4)
        Next

        ' Example: a sum of 105120 gives an annual mean of 12.
        TextMoyAnnuelle = TextMoyAnnuelle / 8760

        '-----Calcul itératif des besoins horaires du réseau

        For Iteration = 0 To 1

            ' The enclosing loop runs the whole hourly model twice. In fixed-flow mode the return
            ' temperature reads PuissanceReseau, which is filled only at the end of a pass. The
            ' first pass therefore sees the array's initial zeros, making Tret equal to Tdep,
            ' while the second pass uses the powers from the first. Everything computed after that
            ' return temperature follows from it.
            SommeEcartT = 0
            SommeTeauFroide = 0

            ' Day number example: hour 0 gives floor(-1/24 + 1) = 0, hours 1 to 24 give day 1, and
            ' hour 25 gives day 2. Day d therefore runs from hour 24(d-1)+1 to hour 24d, and hour
            ' 0 is alone on day 0.
            For IndiceHeurePAC = 0 To 8760

                '------Jour de l'année et température du sol
                JourMatrice(IndiceHeurePAC) = Convert.ToSingle(Decimal.Floor(CDec((IndiceHeurePAC - 1) / 24 + 1)))
                ' Every hour of a day shares one ground temperature because JourMatrice is
                ' constant over the day. Only TextMoyAnnuelle, TextAmplitudeMoy and the day vary
                ' here. The value is lowest where the cosine argument is zero, around day 49.
                TsolMatrice(IndiceHeurePAC) = TextMoyAnnuelle - TextAmplitudeMoy * System.Math.Exp(-1 * System.Math.Sqrt(0.10758878950649976)) * System.Math.Cos(0.01721420632103996 * (JourMatrice(IndiceHeurePAC) - 30 - 0.5 * System.Math.Sqrt(1452.2888557135448)))
                ' TsolMin is used only later, to fill TsolMatrice(0).
                If TsolMatrice(IndiceHeurePAC) < TsolMin Then TsolMin = TsolMatrice(IndiceHeurePAC)

                '------Température extérieure et température d'eau froide
                TextMatrice(0) = Me.Project.Reseau.Tref
                ' TextMatrice is written one index ahead, so TextMatrice(h) was already filled at
                ' step h - 1 when the degree-hours below read it. At hour 0 it holds Tref during
                ' the passes.
                TextMatrice(IndiceHeurePAC + 1) = Convert.ToString(TableauMeteo(IndiceHeurePAC + 1, 4))
                ' Column 6 goes through the same string round trip as column 4. Hour 0's
                ' cold-water value is included in SommeTeauFroide and in TeauFroideMin, while
                ' TeauFroide(0) itself is replaced after the passes.
                TeauFroide(IndiceHeurePAC) = Convert.ToString(TableauMeteo(IndiceHeurePAC, 6))
                SommeTeauFroide = SommeTeauFroide + TeauFroide(IndiceHeurePAC)
                If TeauFroide(IndiceHeurePAC) < TeauFroideMin Then TeauFroideMin = TeauFroide(IndiceHeurePAC)

                '------Etat de chauffage (1=Chauffage ; 2=Hors chauffage)
                If Me.Project.Reseau.HeatingStart > Me.Project.Reseau.HeatingStop Then
                    ' Wrapping season, used when the start day comes later in the year than the
                    ' stop day. Example: start 288 and stop 135 put days 288 to 365 and days 0 to
                    ' 135 in heating. Day 0, which is hour 0 alone, always counts as heating in
                    ' this case.
                    If JourMatrice(IndiceHeurePAC) >= Me.Project.Reseau.HeatingStart Or JourMatrice(IndiceHeurePAC) <= Me.Project.Reseau.HeatingStop Then
                        EtatChauffageMatrice(IndiceHeurePAC) = 1
                    Else
                        EtatChauffageMatrice(IndiceHeurePAC) = 2
                    End If
                Else
                    ' Non-wrapping season: only the days from start to stop inclusive are heating.
                    ' Equal start and stop days land here and give a single heating day.
                    If JourMatrice(IndiceHeurePAC) >= Me.Project.Reseau.HeatingStart And JourMatrice(IndiceHeurePAC) <= Me.Project.Reseau.HeatingStop Then
                        EtatChauffageMatrice(IndiceHeurePAC) = 1
                    Else
                        EtatChauffageMatrice(IndiceHeurePAC) = 2
                    End If
                End If

                '------Température de départ
                If Me.Project.Reseau.ChoixTdep = "Fixe" Then
                    ' ChoixTdep is compared as an exact string, and any value other than "Fixe"
                    ' uses the outdoor-temperature law.
                    If EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                        TdepMatrice(IndiceHeurePAC) = Me.Project.Reseau.TdepFixeC
                    Else
                        TdepMatrice(IndiceHeurePAC) = Me.Project.Reseau.TdepFixe
                    End If
                Else
                    If EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                        ' The law is clamped between TdepVar2C as the floor and TdepVar1C as the
                        ' ceiling. This assumes TdepVar2C <= TdepVar1C. Example: points (-10, 70)
                        ' and (15, 45) give slope -1 and intercept 60. An outdoor temperature of 0
                        ' gives 60, 20 is raised to 45, and -15 is capped at 70.
                        TdepMatrice(IndiceHeurePAC) = System.Math.Max(Me.Project.Reseau.TdepVar2C, System.Math.Min(Me.Project.Reseau.TdepVar1C, A1TdepC * Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) + OrdonneeOrigineTdepC))
                    Else
                        ' Non-heating law, clamped the same way between TdepVar2 and TdepVar1.
                        TdepMatrice(IndiceHeurePAC) = System.Math.Max(Me.Project.Reseau.TdepVar2, System.Math.Min(Me.Project.Reseau.TdepVar1, A1Tdep * Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) + OrdonneeOrigineTdep))
                    End If
                End If

                '------Température de retour
                If Me.Project.Reseau.ChoixTret = "Débit fixe - Température variable" Then
                    ' Example: Tdep 70, a previous-pass power of 20000 and QretFixeC 1000 give
                    ' Tret = 50. On the first pass the power is zero, so Tret equals Tdep.
                    If EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                        TretMatrice(IndiceHeurePAC) = TdepMatrice(IndiceHeurePAC) - PuissanceReseau(IndiceHeurePAC) / Me.Project.Reseau.QretFixeC
                    Else
                        TretMatrice(IndiceHeurePAC) = TdepMatrice(IndiceHeurePAC) - PuissanceReseau(IndiceHeurePAC) / Me.Project.Reseau.QretFixe
                    End If
                ElseIf Me.Project.Reseau.ChoixTret = "Débit variable - Température fixe" Then
                    ' Fixed-return mode: the return temperature is the seasonal constant, and the
                    ' flow computed later carries the load.
                    If EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                        TretMatrice(IndiceHeurePAC) = Me.Project.Reseau.TretFixeC
                    Else
                        TretMatrice(IndiceHeurePAC) = Me.Project.Reseau.TretFixe
                    End If
                ElseIf EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                    ' Any ChoixTret other than the two strings above falls to this three-segment
                    ' law. With the example points and a third point at (15, 30): 20 °C gives 30,
                    ' 10 °C uses segment 3 and 2 °C uses segment 2. Anything below the break point
                    ' uses segment 1, which keeps extending past point 1 with no clamp.
                    If Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= Me.Project.Reseau.TretextVar3C Then
                        TretMatrice(IndiceHeurePAC) = Me.Project.Reseau.TretVar3C
                    ElseIf Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) < Me.Project.Reseau.TretextVar3C And Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= Me.Project.Reseau.TretextVar2C Then
                        TretMatrice(IndiceHeurePAC) = A3Tret3C * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret3C
                    ElseIf Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) < Me.Project.Reseau.TretextVar2C And Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= TextMoyVar1C Then
                        TretMatrice(IndiceHeurePAC) = A2Tret2C * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret2C
                    Else
                        TretMatrice(IndiceHeurePAC) = A1Tret1C * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret1C
                    End If
                Else
                    ' Same selection for the non-heating season, with TextMoyVar1 as the break
                    ' point.
                    If Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= Me.Project.Reseau.TretextVar3 Then
                        TretMatrice(IndiceHeurePAC) = Me.Project.Reseau.TretVar3
                    ElseIf Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) < Me.Project.Reseau.TretextVar3 And Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= Me.Project.Reseau.TretextVar2 Then
                        TretMatrice(IndiceHeurePAC) = A3Tret3 * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret3
                    ElseIf Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) < Me.Project.Reseau.TretextVar2 And Convert.ToString(TableauMeteo(IndiceHeurePAC, 4)) >= TextMoyVar1 Then
                        TretMatrice(IndiceHeurePAC) = A2Tret2 * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret2
                    Else
                        TretMatrice(IndiceHeurePAC) = A1Tret1 * TableauMeteo(IndiceHeurePAC, 4) + OrdonneeOrigineTret1
                    End If
                End If

                '------Ecart entre la température moyenne du réseau et le sol
                EcartTMatrice(IndiceHeurePAC) = (TretMatrice(IndiceHeurePAC) + TdepMatrice(IndiceHeurePAC)) / 2 - TsolMatrice(IndiceHeurePAC)
                ' EcartT is the mean of the supply and return temperatures minus the ground
                ' temperature. With Tdep 70, Tret 50 and Tsol 10 it is 50. Its annual sum drives
                ' Global-mode losses and its monthly sums drive the other mode.
                SommeEcartT = SommeEcartT + EcartTMatrice(IndiceHeurePAC)

                '------Degrés-heures de chauffage
                If EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                    ' IEEERemainder rounds the quotient to the nearest integer, ties to even, so k
                    ' falls in -24..24 and IndiceProfil always lands in 1..24. For example, hour
                    ' 30 gives 30 - 48 = -18, so index 6. Hour 24 gives 24 and index 24. Hour 72
                    ' gives 72 - 96 = -24, handled by the second branch, so index 24. Hour 48
                    ' gives 0, so index 24. The start of each day therefore always reads slot 24
                    ' of ProfilChauffage.
                    k = CInt(System.Math.IEEERemainder(IndiceHeurePAC, 48))
                    If k > 0 Then
                        IndiceProfil = k
                    ElseIf k = -24 Then
                        IndiceProfil = 0 - k
                    Else
                        IndiceProfil = 24 + k
                    End If
                    ' Degree-hours use a 15 °C base weighted by the hourly profile, and Max keeps
                    ' warm hours at zero. Example: 5 °C at profile index 6 gives 10 * 1.36 = 13.6.
                    DegresHeures(IndiceHeurePAC) = System.Math.Max(0, (15 - TextMatrice(IndiceHeurePAC)) * ProfilChauffage(IndiceProfil))
                Else
                    ' A non-heating hour writes zero one slot ahead and leaves its own slot alone.
                    ' Only a heating hour ever writes a nonzero value, and it writes into its own
                    ' slot. Since the heating states are the same on both passes, non-heating
                    ' hours still read zero. A slot written ahead here is overwritten at the next
                    ' step if that next hour is heating.
                    DegresHeures(IndiceHeurePAC + 1) = 0
                End If

            Next

            '-----Pertes du réseau
            SommeMensuelle(EcartTMatrice, SommeEcartT1, SommeEcartT2, SommeEcartT3, SommeEcartT4, SommeEcartT5, SommeEcartT6, SommeEcartT7, SommeEcartT8, SommeEcartT9, SommeEcartT10, SommeEcartT11, SommeEcartT12)

            ' Each monthly coefficient is chosen so that the coefficient times the month's sum of
            ' EcartT returns Pertes * 1000. Example: Pertes1 = 12 and a sum of 24000 give 0.5, so
            ' an hour with EcartT 40 loses 20. A month whose sum is zero gives an infinite
            ' coefficient.
            CoefPertes1 = Me.Project.Reseau.Pertes1 * 1000 / SommeEcartT1
            ' The twelve SommeEcartT values come from the SommeMensuelle call above. That call
            ' takes an hourly array and writes one total per month into its twelve trailing
            ' arguments, as its use throughout this method shows.
            CoefPertes2 = Me.Project.Reseau.Pertes2 * 1000 / SommeEcartT2
            CoefPertes3 = Me.Project.Reseau.Pertes3 * 1000 / SommeEcartT3
            CoefPertes4 = Me.Project.Reseau.Pertes4 * 1000 / SommeEcartT4
            CoefPertes5 = Me.Project.Reseau.Pertes5 * 1000 / SommeEcartT5
            CoefPertes6 = Me.Project.Reseau.Pertes6 * 1000 / SommeEcartT6
            CoefPertes7 = Me.Project.Reseau.Pertes7 * 1000 / SommeEcartT7
            CoefPertes8 = Me.Project.Reseau.Pertes8 * 1000 / SommeEcartT8
            CoefPertes9 = Me.Project.Reseau.Pertes9 * 1000 / SommeEcartT9
            CoefPertes10 = Me.Project.Reseau.Pertes10 * 1000 / SommeEcartT10
            CoefPertes11 = Me.Project.Reseau.Pertes11 * 1000 / SommeEcartT11
            CoefPertes12 = Me.Project.Reseau.Pertes12 * 1000 / SommeEcartT12

            ' This loop fills PuissancePertes for every hour by one of two routes. The route is
            ' chosen per hour by the same exact comparison with "Global".
            For IndiceHeurePAC = 0 To 8760
                If Me.Project.Reseau.ReseauChoixEnergieProduite = "Global" Then
                    ' In Global mode, the annual loss is GlobalPertes percent of GlobalTotal,
                    ' spread over every hour in proportion to EcartT. Example: 1000 at 8 % gives
                    ' 80, times 1000, divided by SommeEcartT.
                    PertesGlobales = Me.Project.Reseau.GlobalTotal * Me.Project.Reseau.GlobalPertes / 100
                    ' The annual coefficient is recomputed with the same value at every hour. If
                    ' SommeEcartT is zero, the division gives infinity or NaN.
                    CoefPertesGlobal = PertesGlobales * 1000 / SommeEcartT
                    PuissancePertes(IndiceHeurePAC) = CoefPertesGlobal * EcartTMatrice(IndiceHeurePAC)
                Else
                    PertesGlobales = 0
                    ' The hour, EcartTMatrice and the twelve monthly coefficients go to
                    ' ValAnnuellesDepuisMensuelles, and the hour's loss power is read back from
                    ' PuissancePertes.
                    ValAnnuellesDepuisMensuelles(IndiceHeurePAC, EcartTMatrice, CoefPertes1, CoefPertes2, CoefPertes3, CoefPertes4, CoefPertes5, CoefPertes6, CoefPertes7, CoefPertes8, CoefPertes9, CoefPertes10, CoefPertes11, CoefPertes12, PuissancePertes)
                End If
                ' Peak loss power over both passes; it becomes the hour-0 loss power.
                If PuissancePertes(IndiceHeurePAC) > PuissancePertesMax Then PuissancePertesMax = PuissancePertes(IndiceHeurePAC)
            Next

            ' Monthly sums of hourly loss power, brought back to the input scale just below.
            SommeMensuelle(PuissancePertes, TotalPertes1, TotalPertes2, TotalPertes3, TotalPertes4, TotalPertes5, TotalPertes6, TotalPertes7, TotalPertes8, TotalPertes9, TotalPertes10, TotalPertes11, TotalPertes12)
            ' Dividing by 1000 undoes the factor of 1000 applied to the monthly inputs. The totals
            ' can then be subtracted directly from Global1..Global12.
            TotalPertes1 = TotalPertes1 / 1000
            TotalPertes2 = TotalPertes2 / 1000
            TotalPertes3 = TotalPertes3 / 1000
            TotalPertes4 = TotalPertes4 / 1000
            TotalPertes5 = TotalPertes5 / 1000
            TotalPertes6 = TotalPertes6 / 1000
            TotalPertes7 = TotalPertes7 / 1000
            TotalPertes8 = TotalPertes8 / 1000
            TotalPertes9 = TotalPertes9 / 1000
            TotalPertes10 = TotalPertes10 / 1000
            TotalPertes11 = TotalPertes11 / 1000
            TotalPertes12 = TotalPertes12 / 1000

            '-----Usages fixes
            For IndiceHeurePAC = 0 To 8760
                ' In Global mode the fixed use is the smaller of the requested profile and what
                ' the monthly total leaves once losses are taken out.
                If Me.Project.Reseau.ReseauChoixEnergieProduite = "Global" Then
                    ' The twelve GlobalUsageFixe values go in as given, with 1 as the second
                    ' argument, and the hour's value lands in UsageFixeMatrice.
                    ValAnnuellesDepuisMensuelles2(IndiceHeurePAC, 1, Me.Project.Reseau.GlobalUsageFixe1, Me.Project.Reseau.GlobalUsageFixe2, Me.Project.Reseau.GlobalUsageFixe3, Me.Project.Reseau.GlobalUsageFixe4, Me.Project.Reseau.GlobalUsageFixe5, Me.Project.Reseau.GlobalUsageFixe6, Me.Project.Reseau.GlobalUsageFixe7, Me.Project.Reseau.GlobalUsageFixe8, Me.Project.Reseau.GlobalUsageFixe9, Me.Project.Reseau.GlobalUsageFixe10, Me.Project.Reseau.GlobalUsageFixe11, Me.Project.Reseau.GlobalUsageFixe12, UsageFixeMatrice)
                    ' In Global mode, the hourly fixed use is capped by what remains of the
                    ' monthly total after losses, spread evenly over the month's hours. Example:
                    ' (100 - 10) * 1000 / 744 is about 121 per hour for a 31-day month. The
                    ' GlobalUsageFixe values above are passed unconverted, whereas UsageFixe below
                    ' goes from a monthly amount to a flat hourly value. Example: 74.4 * 1000 /
                    ' 744 = 100.
                    ValAnnuellesDepuisMensuelles2(IndiceHeurePAC, 1, (Me.Project.Reseau.Global1 - TotalPertes1) * 1000 / (NbJoursMois1 * 24), (Me.Project.Reseau.Global2 - TotalPertes2) * 1000 / (NbJoursMois2 * 24), (Me.Project.Reseau.Global3 - TotalPertes3) * 1000 / (NbJoursMois3 * 24), (Me.Project.Reseau.Global4 - TotalPertes4) * 1000 / (NbJoursMois4 * 24), (Me.Project.Reseau.Global5 - TotalPertes5) * 1000 / (NbJoursMois5 * 24), (Me.Project.Reseau.Global6 - TotalPertes6) * 1000 / (NbJoursMois6 * 24), (Me.Project.Reseau.Global7 - TotalPertes7) * 1000 / (NbJoursMois7 * 24), (Me.Project.Reseau.Global8 - TotalPertes8) * 1000 / (NbJoursMois8 * 24), (Me.Project.Reseau.Global9 - TotalPertes9) * 1000 / (NbJoursMois9 * 24), (Me.Project.Reseau.Global10 - TotalPertes10) * 1000 / (NbJoursMois10 * 24), (Me.Project.Reseau.Global11 - TotalPertes11) * 1000 / (NbJoursMois11 * 24), (Me.Project.Reseau.Global12 - TotalPertes12) * 1000 / (NbJoursMois12 * 24), UsageDisponibleMatrice)
                    ' Example: a requested 150 against an available 121 gives 121. A month whose
                    ' losses exceed its total leaves a negative availability, and Min passes that
                    ' through.
                    PuissanceUsage(IndiceHeurePAC) = System.Math.Min(UsageFixeMatrice(IndiceHeurePAC), UsageDisponibleMatrice(IndiceHeurePAC))
                Else
                    ' Outside Global mode, the monthly UsageFixe figures become flat hourly values
                    ' written straight into PuissanceUsage, with no cap.
                    ValAnnuellesDepuisMensuelles2(IndiceHeurePAC, 1, Me.Project.Reseau.UsageFixe1 * 1000 / (NbJoursMois1 * 24), Me.Project.Reseau.UsageFixe2 * 1000 / (NbJoursMois2 * 24), Me.Project.Reseau.UsageFixe3 * 1000 / (NbJoursMois3 * 24), Me.Project.Reseau.UsageFixe4 * 1000 / (NbJoursMois4 * 24), Me.Project.Reseau.UsageFixe5 * 1000 / (NbJoursMois5 * 24), Me.Project.Reseau.UsageFixe6 * 1000 / (NbJoursMois6 * 24), Me.Project.Reseau.UsageFixe7 * 1000 / (NbJoursMois7 * 24), Me.Project.Reseau.UsageFixe8 * 1000 / (NbJoursMois8 * 24), Me.Project.Reseau.UsageFixe9 * 1000 / (NbJoursMois9 * 24), Me.Project.Reseau.UsageFixe10 * 1000 / (NbJoursMois10 * 24), Me.Project.Reseau.UsageFixe11 * 1000 / (NbJoursMois11 * 24), Me.Project.Reseau.UsageFixe12 * 1000 / (NbJoursMois12 * 24), PuissanceUsage)
                End If
                ' Peak fixed use over both passes, reused for hour 0.
                If PuissanceUsage(IndiceHeurePAC) > PuissanceUsageMax Then PuissanceUsageMax = PuissanceUsage(IndiceHeurePAC)
            Next

            ' Monthly fixed-use totals, back on the input scale after the division by 1000. In
            ' Global mode the hot-water and heating figures below subtract them.
            SommeMensuelle(PuissanceUsage, TotalUsage1, TotalUsage2, TotalUsage3, TotalUsage4, TotalUsage5, TotalUsage6, TotalUsage7, TotalUsage8, TotalUsage9, TotalUsage10, TotalUsage11, TotalUsage12)
            TotalUsage1 = TotalUsage1 / 1000
            TotalUsage2 = TotalUsage2 / 1000
            TotalUsage3 = TotalUsage3 / 1000
            TotalUsage4 = TotalUsage4 / 1000
            TotalUsage5 = TotalUsage5 / 1000
            TotalUsage6 = TotalUsage6 / 1000
            TotalUsage7 = TotalUsage7 / 1000
            TotalUsage8 = TotalUsage8 / 1000
            TotalUsage9 = TotalUsage9 / 1000
            TotalUsage10 = TotalUsage10 / 1000
            TotalUsage11 = TotalUsage11 / 1000
            TotalUsage12 = TotalUsage12 / 1000

            '-----Températures moyennes d'eau froide
            SommeMensuelle(TeauFroide, TeauFroideMoy1, TeauFroideMoy2, TeauFroideMoy3, TeauFroideMoy4, TeauFroideMoy5, TeauFroideMoy6, TeauFroideMoy7, TeauFroideMoy8, TeauFroideMoy9, TeauFroideMoy10, TeauFroideMoy11, TeauFroideMoy12)
            ' Each monthly sum is divided by the month's hours to get the mean cold-water
            ' temperature.
            TeauFroideMoy1 = TeauFroideMoy1 / 24 / NbJoursMois1
            TeauFroideMoy2 = TeauFroideMoy2 / 24 / NbJoursMois2
            TeauFroideMoy3 = TeauFroideMoy3 / 24 / NbJoursMois3
            TeauFroideMoy4 = TeauFroideMoy4 / 24 / NbJoursMois4
            TeauFroideMoy5 = TeauFroideMoy5 / 24 / NbJoursMois5
            TeauFroideMoy6 = TeauFroideMoy6 / 24 / NbJoursMois6
            TeauFroideMoy7 = TeauFroideMoy7 / 24 / NbJoursMois7
            TeauFroideMoy8 = TeauFroideMoy8 / 24 / NbJoursMois8
            TeauFroideMoy9 = TeauFroideMoy9 / 24 / NbJoursMois9
            TeauFroideMoy10 = TeauFroideMoy10 / 24 / NbJoursMois10
            TeauFroideMoy11 = TeauFroideMoy11 / 24 / NbJoursMois11
            TeauFroideMoy12 = TeauFroideMoy12 / 24 / NbJoursMois12
            ' Annual cold-water mean, used as the reference temperature in the hot-water ratios
            ' below. If GlobalTECS equals it, those ratios divide by zero.
            TeauFroideMoyAnnuelle = SommeTeauFroide / 8760

            '-----Etat de chauffage mensuel (1=Mois entier en chauffage)
            SommeMensuelle(EtatChauffageMatrice, SommeEtat1, SommeEtat2, SommeEtat3, SommeEtat4, SommeEtat5, SommeEtat6, SommeEtat7, SommeEtat8, SommeEtat9, SommeEtat10, SommeEtat11, SommeEtat12)
            ' EtatChauffageMatrice holds 1 or 2, so the hourly mean over a month lies between 1
            ' and 2. Floor turns any month with at least one heating hour into 1, and only a month
            ' that is entirely outside heating gives 2. Example: 372 hours at 1 plus 372 hours at
            ' 2 gives 1116 / 744 = 1.5, floored to 1.
            EtatMois(1) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat1 / NbJoursMois1 / 24)))
            ' Every month is floored the same way. The hot-water block below tests each entry for
            ' 1 and handles 2 in its Else branch.
            EtatMois(2) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat2 / NbJoursMois2 / 24)))
            EtatMois(3) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat3 / NbJoursMois3 / 24)))
            EtatMois(4) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat4 / NbJoursMois4 / 24)))
            EtatMois(5) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat5 / NbJoursMois5 / 24)))
            EtatMois(6) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat6 / NbJoursMois6 / 24)))
            EtatMois(7) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat7 / NbJoursMois7 / 24)))
            EtatMois(8) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat8 / NbJoursMois8 / 24)))
            EtatMois(9) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat9 / NbJoursMois9 / 24)))
            EtatMois(10) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat10 / NbJoursMois10 / 24)))
            EtatMois(11) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat11 / NbJoursMois11 / 24)))
            EtatMois(12) = Convert.ToSingle(Decimal.Floor(CDec(SommeEtat12 / NbJoursMois12 / 24)))

            '-----Besoins journaliers ECS
            If Me.Project.Reseau.ReseauChoixEnergieProduite = "Global" Then
                ' Only months wholly outside the heating season contribute, because EtatMois - 1
                ' is 0 otherwise. In such a month, whatever is left of the monthly total after
                ' losses and fixed uses is taken as hot water. It is scaled back by the month's
                ' ECS coefficient and cold-water temperature ratio, then spread per day. Example:
                ' (30 - 5 - 4) * 0.7 / 0.8 = 18.375; with TECS 60, monthly cold water 18 and
                ' annual cold water 12, the ratio is 42 / 48 = 0.875, giving 16.08; divided by 31
                ' days, that is about 0.519.
                ECSHorsChauffe1 = System.Math.Max(0, (Me.Project.Reseau.Global1 - TotalPertes1 - TotalUsage1) * 0.7 / CoefMensuelECS(1) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy1) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois1 * (EtatMois(1) - 1)
                ECSHorsChauffe2 = System.Math.Max(0, (Me.Project.Reseau.Global2 - TotalPertes2 - TotalUsage2) * 0.7 / CoefMensuelECS(2) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy2) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois2 * (EtatMois(2) - 1)
                ECSHorsChauffe3 = System.Math.Max(0, (Me.Project.Reseau.Global3 - TotalPertes3 - TotalUsage3) * 0.7 / CoefMensuelECS(3) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy3) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois3 * (EtatMois(3) - 1)
                ECSHorsChauffe4 = System.Math.Max(0, (Me.Project.Reseau.Global4 - TotalPertes4 - TotalUsage4) * 0.7 / CoefMensuelECS(4) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy4) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois4 * (EtatMois(4) - 1)
                ECSHorsChauffe5 = System.Math.Max(0, (Me.Project.Reseau.Global5 - TotalPertes5 - TotalUsage5) * 0.7 / CoefMensuelECS(5) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy5) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois5 * (EtatMois(5) - 1)
                ECSHorsChauffe6 = System.Math.Max(0, (Me.Project.Reseau.Global6 - TotalPertes6 - TotalUsage6) * 0.7 / CoefMensuelECS(6) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy6) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois6 * (EtatMois(6) - 1)
                ECSHorsChauffe7 = System.Math.Max(0, (Me.Project.Reseau.Global7 - TotalPertes7 - TotalUsage7) * 0.7 / CoefMensuelECS(7) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy7) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois7 * (EtatMois(7) - 1)
                ECSHorsChauffe8 = System.Math.Max(0, (Me.Project.Reseau.Global8 - TotalPertes8 - TotalUsage8) * 0.7 / CoefMensuelECS(8) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy8) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois8 * (EtatMois(8) - 1)
                ECSHorsChauffe9 = System.Math.Max(0, (Me.Project.Reseau.Global9 - TotalPertes9 - TotalUsage9) * 0.7 / CoefMensuelECS(9) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy9) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois9 * (EtatMois(9) - 1)
                ECSHorsChauffe10 = System.Math.Max(0, (Me.Project.Reseau.Global10 - TotalPertes10 - TotalUsage10) * 0.7 / CoefMensuelECS(10) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy10) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois10 * (EtatMois(10) - 1)
                ECSHorsChauffe11 = System.Math.Max(0, (Me.Project.Reseau.Global11 - TotalPertes11 - TotalUsage11) * 0.7 / CoefMensuelECS(11) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy11) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois11 * (EtatMois(11) - 1)
                ECSHorsChauffe12 = System.Math.Max(0, (Me.Project.Reseau.Global12 - TotalPertes12 - TotalUsage12) * 0.7 / CoefMensuelECS(12) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy12) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle)) / NbJoursMois12 * (EtatMois(12) - 1)
                NbJoursHorsChauffe = EtatMois(1) + EtatMois(2) + EtatMois(3) + EtatMois(4) + EtatMois(5) + EtatMois(6) + EtatMois(7) + EtatMois(8) + EtatMois(9) + EtatMois(10) + EtatMois(11) + EtatMois(12) - 12
                ' Each ECSHorsChauffe already carries a factor of 0.7, and dividing by 0.7 here
                ' cancels it. NbJoursHorsChauffe counts months wholly outside heating, not days.
                ' Since EtatMois is 1 or 2, the sum minus 12 is the number of months at 2. If no
                ' month is wholly outside heating, this is 0/0 and gives NaN.
                ECSJournalierMoyen = (ECSHorsChauffe1 + ECSHorsChauffe2 + ECSHorsChauffe3 + ECSHorsChauffe4 + ECSHorsChauffe5 + ECSHorsChauffe6 + ECSHorsChauffe7 + ECSHorsChauffe8 + ECSHorsChauffe9 + ECSHorsChauffe10 + ECSHorsChauffe11 + ECSHorsChauffe12) / NbJoursHorsChauffe / 0.7

                ' For a month with heating, the daily hot-water need is the mean value adjusted by
                ' the month's coefficient and cold-water ratio; the NbJoursMois factors cancel.
                ' For a month wholly outside heating, the whole remainder is hot water, so the
                ' heating need derived from it later comes out near zero.
                If EtatMois(1) = 1 Then
                    ' Example: ECSJournalierMoyen 0.6, CoefMensuelECS 1.13, TECS 60, a January
                    ' cold-water mean of 8 and an annual mean of 12 give 0.6 * 1.13 * 52 / 48,
                    ' about 0.735 per day.
                    BesoinECSJour1 = ECSJournalierMoyen * NbJoursMois1 * CoefMensuelECS(1) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy1) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois1
                Else
                    ' Example: a monthly total of 30 with losses of 5 and fixed use of 4 leaves
                    ' 21, about 0.677 per day over 31 days.
                    BesoinECSJour1 = (Me.Project.Reseau.Global1 - TotalPertes1 - TotalUsage1) / NbJoursMois1
                End If
                If EtatMois(2) = 1 Then
                    BesoinECSJour2 = ECSJournalierMoyen * NbJoursMois2 * CoefMensuelECS(2) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy2) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois2
                Else
                    BesoinECSJour2 = (Me.Project.Reseau.Global2 - TotalPertes2 - TotalUsage2) / NbJoursMois2
                End If
                If EtatMois(3) = 1 Then
                    BesoinECSJour3 = ECSJournalierMoyen * NbJoursMois3 * CoefMensuelECS(3) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy3) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois3
                Else
                    BesoinECSJour3 = (Me.Project.Reseau.Global3 - TotalPertes3 - TotalUsage3) / NbJoursMois3
                End If
                If EtatMois(4) = 1 Then
                    BesoinECSJour4 = ECSJournalierMoyen * NbJoursMois4 * CoefMensuelECS(4) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy4) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois4
                Else
                    BesoinECSJour4 = (Me.Project.Reseau.Global4 - TotalPertes4 - TotalUsage4) / NbJoursMois4
                End If
                If EtatMois(5) = 1 Then
                    BesoinECSJour5 = ECSJournalierMoyen * NbJoursMois5 * CoefMensuelECS(5) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy5) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois5
                Else
                    BesoinECSJour5 = (Me.Project.Reseau.Global5 - TotalPertes5 - TotalUsage5) / NbJoursMois5
                End If
                If EtatMois(6) = 1 Then
                    BesoinECSJour6 = ECSJournalierMoyen * NbJoursMois6 * CoefMensuelECS(6) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy6) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois6
                Else
                    BesoinECSJour6 = (Me.Project.Reseau.Global6 - TotalPertes6 - TotalUsage6) / NbJoursMois6
                End If
                If EtatMois(7) = 1 Then
                    BesoinECSJour7 = ECSJournalierMoyen * NbJoursMois7 * CoefMensuelECS(7) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy7) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois7
                Else
                    BesoinECSJour7 = (Me.Project.Reseau.Global7 - TotalPertes7 - TotalUsage7) / NbJoursMois7
                End If
                If EtatMois(8) = 1 Then
                    BesoinECSJour8 = ECSJournalierMoyen * NbJoursMois8 * CoefMensuelECS(8) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy8) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois8
                Else
                    BesoinECSJour8 = (Me.Project.Reseau.Global8 - TotalPertes8 - TotalUsage8) / NbJoursMois8
                End If
                If EtatMois(9) = 1 Then
                    BesoinECSJour9 = ECSJournalierMoyen * NbJoursMois9 * CoefMensuelECS(9) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy9) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois9
                Else
                    BesoinECSJour9 = (Me.Project.Reseau.Global9 - TotalPertes9 - TotalUsage9) / NbJoursMois9
                End If
                If EtatMois(10) = 1 Then
                    BesoinECSJour10 = ECSJournalierMoyen * NbJoursMois10 * CoefMensuelECS(10) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy10) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois10
                Else
                    BesoinECSJour10 = (Me.Project.Reseau.Global10 - TotalPertes10 - TotalUsage10) / NbJoursMois10
                End If
                If EtatMois(11) = 1 Then
                    BesoinECSJour11 = ECSJournalierMoyen * NbJoursMois11 * CoefMensuelECS(11) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy11) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois11
                Else
                    BesoinECSJour11 = (Me.Project.Reseau.Global11 - TotalPertes11 - TotalUsage11) / NbJoursMois11
                End If
                If EtatMois(12) = 1 Then
                    BesoinECSJour12 = ECSJournalierMoyen * NbJoursMois12 * CoefMensuelECS(12) * (Me.Project.Reseau.GlobalTECS - TeauFroideMoy12) / (Me.Project.Reseau.GlobalTECS - TeauFroideMoyAnnuelle) / NbJoursMois12
                Else
                    BesoinECSJour12 = (Me.Project.Reseau.Global12 - TotalPertes12 - TotalUsage12) / NbJoursMois12
                End If
            Else
                ' Outside Global mode, each monthly ECS input is spread evenly over the month's
                ' days. Example: 62 over 31 days gives 2 per day.
                BesoinECSJour1 = Me.Project.Reseau.ECS1 / NbJoursMois1
                BesoinECSJour2 = Me.Project.Reseau.ECS2 / NbJoursMois2
                BesoinECSJour3 = Me.Project.Reseau.ECS3 / NbJoursMois3
                BesoinECSJour4 = Me.Project.Reseau.ECS4 / NbJoursMois4
                BesoinECSJour5 = Me.Project.Reseau.ECS5 / NbJoursMois5
                BesoinECSJour6 = Me.Project.Reseau.ECS6 / NbJoursMois6
                BesoinECSJour7 = Me.Project.Reseau.ECS7 / NbJoursMois7
                BesoinECSJour8 = Me.Project.Reseau.ECS8 / NbJoursMois8
                BesoinECSJour9 = Me.Project.Reseau.ECS9 / NbJoursMois9
                BesoinECSJour10 = Me.Project.Reseau.ECS10 / NbJoursMois10
                BesoinECSJour11 = Me.Project.Reseau.ECS11 / NbJoursMois11
                BesoinECSJour12 = Me.Project.Reseau.ECS12 / NbJoursMois12
            End If

            '-----Puissance horaire ECS
            For IndiceHeurePAC = 0 To 8760
                ' The hour, SommeProfilECS and the twelve daily needs go to
                ' ValAnnuellesDepuisMensuelles3, and the hour's hot-water power is read back from
                ' PuissanceECS.
                ValAnnuellesDepuisMensuelles3(IndiceHeurePAC, SommeProfilECS, BesoinECSJour1, BesoinECSJour2, BesoinECSJour3, BesoinECSJour4, BesoinECSJour5, BesoinECSJour6, BesoinECSJour7, BesoinECSJour8, BesoinECSJour9, BesoinECSJour10, BesoinECSJour11, BesoinECSJour12, PuissanceECS)
                ' Peak hot-water power over both passes, reused for hour 0.
                If PuissanceECS(IndiceHeurePAC) > PuissanceECSMax Then PuissanceECSMax = PuissanceECS(IndiceHeurePAC)
            Next

            ' Monthly hot-water totals. In Global mode the heating need below is what remains
            ' after subtracting them.
            SommeMensuelle(PuissanceECS, TotalECS1, TotalECS2, TotalECS3, TotalECS4, TotalECS5, TotalECS6, TotalECS7, TotalECS8, TotalECS9, TotalECS10, TotalECS11, TotalECS12)
            TotalECS1 = TotalECS1 / 1000
            TotalECS2 = TotalECS2 / 1000
            TotalECS3 = TotalECS3 / 1000
            TotalECS4 = TotalECS4 / 1000
            TotalECS5 = TotalECS5 / 1000
            TotalECS6 = TotalECS6 / 1000
            TotalECS7 = TotalECS7 / 1000
            TotalECS8 = TotalECS8 / 1000
            TotalECS9 = TotalECS9 / 1000
            TotalECS10 = TotalECS10 / 1000
            TotalECS11 = TotalECS11 / 1000
            TotalECS12 = TotalECS12 / 1000

            '-----Besoins mensuels de chauffage
            If Me.Project.Reseau.ReseauChoixEnergieProduite = "Global" Then
                ' In Global mode, heating is whatever remains of the monthly total, and it goes
                ' negative if the other uses exceed that total.
                BesoinChauffageMensuel1 = Me.Project.Reseau.Global1 - TotalECS1 - TotalUsage1 - TotalPertes1
                BesoinChauffageMensuel2 = Me.Project.Reseau.Global2 - TotalECS2 - TotalUsage2 - TotalPertes2
                BesoinChauffageMensuel3 = Me.Project.Reseau.Global3 - TotalECS3 - TotalUsage3 - TotalPertes3
                BesoinChauffageMensuel4 = Me.Project.Reseau.Global4 - TotalECS4 - TotalUsage4 - TotalPertes4
                BesoinChauffageMensuel5 = Me.Project.Reseau.Global5 - TotalECS5 - TotalUsage5 - TotalPertes5
                BesoinChauffageMensuel6 = Me.Project.Reseau.Global6 - TotalECS6 - TotalUsage6 - TotalPertes6
                BesoinChauffageMensuel7 = Me.Project.Reseau.Global7 - TotalECS7 - TotalUsage7 - TotalPertes7
                BesoinChauffageMensuel8 = Me.Project.Reseau.Global8 - TotalECS8 - TotalUsage8 - TotalPertes8
                BesoinChauffageMensuel9 = Me.Project.Reseau.Global9 - TotalECS9 - TotalUsage9 - TotalPertes9
                BesoinChauffageMensuel10 = Me.Project.Reseau.Global10 - TotalECS10 - TotalUsage10 - TotalPertes10
                BesoinChauffageMensuel11 = Me.Project.Reseau.Global11 - TotalECS11 - TotalUsage11 - TotalPertes11
                BesoinChauffageMensuel12 = Me.Project.Reseau.Global12 - TotalECS12 - TotalUsage12 - TotalPertes12
            Else
                ' Outside Global mode, the monthly heating inputs are used as given.
                BesoinChauffageMensuel1 = Me.Project.Reseau.Chauffage1
                BesoinChauffageMensuel2 = Me.Project.Reseau.Chauffage2
                BesoinChauffageMensuel3 = Me.Project.Reseau.Chauffage3
                BesoinChauffageMensuel4 = Me.Project.Reseau.Chauffage4
                BesoinChauffageMensuel5 = Me.Project.Reseau.Chauffage5
                BesoinChauffageMensuel6 = Me.Project.Reseau.Chauffage6
                BesoinChauffageMensuel7 = Me.Project.Reseau.Chauffage7
                BesoinChauffageMensuel8 = Me.Project.Reseau.Chauffage8
                BesoinChauffageMensuel9 = Me.Project.Reseau.Chauffage9
                BesoinChauffageMensuel10 = Me.Project.Reseau.Chauffage10
                BesoinChauffageMensuel11 = Me.Project.Reseau.Chauffage11
                BesoinChauffageMensuel12 = Me.Project.Reseau.Chauffage12
            End If

            ' NbJoursChauffeParMois reads the hourly heating states and fills twelve monthly
            ' heating-day counts.
            NbJoursChauffeParMois(EtatChauffageMatrice, NbJoursChauffe1, NbJoursChauffe2, NbJoursChauffe3, NbJoursChauffe4, NbJoursChauffe5, NbJoursChauffe6, NbJoursChauffe7, NbJoursChauffe8, NbJoursChauffe9, NbJoursChauffe10, NbJoursChauffe11, NbJoursChauffe12)
            ' Monthly degree-hour sums; each one is the denominator of its month's heating
            ' coefficient just below.
            SommeMensuelle(DegresHeures, SommeDegresHeures1, SommeDegresHeures2, SommeDegresHeures3, SommeDegresHeures4, SommeDegresHeures5, SommeDegresHeures6, SommeDegresHeures7, SommeDegresHeures8, SommeDegresHeures9, SommeDegresHeures10, SommeDegresHeures11, SommeDegresHeures12)

            ' A month with no heating day gets a coefficient of 0, so no heating power. A month
            ' with heating days but zero degree-hours divides by zero. Example: 50 * 1000 / 10000
            ' gives 5 per degree-hour.
            If NbJoursChauffe1 > 0 Then
                ' In Global mode, a negative heating remainder gives a negative coefficient here.
                CoefChauffage1 = BesoinChauffageMensuel1 * 1000 / SommeDegresHeures1
            Else
                CoefChauffage1 = 0
            End If
            If NbJoursChauffe2 > 0 Then
                CoefChauffage2 = BesoinChauffageMensuel2 * 1000 / SommeDegresHeures2
            Else
                CoefChauffage2 = 0
            End If
            If NbJoursChauffe3 > 0 Then
                CoefChauffage3 = BesoinChauffageMensuel3 * 1000 / SommeDegresHeures3
            Else
                CoefChauffage3 = 0
            End If
            If NbJoursChauffe4 > 0 Then
                CoefChauffage4 = BesoinChauffageMensuel4 * 1000 / SommeDegresHeures4
            Else
                CoefChauffage4 = 0
            End If
            If NbJoursChauffe5 > 0 Then
                CoefChauffage5 = BesoinChauffageMensuel5 * 1000 / SommeDegresHeures5
            Else
                CoefChauffage5 = 0
            End If
            If NbJoursChauffe6 > 0 Then
                CoefChauffage6 = BesoinChauffageMensuel6 * 1000 / SommeDegresHeures6
            Else
                CoefChauffage6 = 0
            End If
            If NbJoursChauffe7 > 0 Then
                CoefChauffage7 = BesoinChauffageMensuel7 * 1000 / SommeDegresHeures7
            Else
                CoefChauffage7 = 0
            End If
            If NbJoursChauffe8 > 0 Then
                CoefChauffage8 = BesoinChauffageMensuel8 * 1000 / SommeDegresHeures8
            Else
                CoefChauffage8 = 0
            End If
            If NbJoursChauffe9 > 0 Then
                CoefChauffage9 = BesoinChauffageMensuel9 * 1000 / SommeDegresHeures9
            Else
                CoefChauffage9 = 0
            End If
            If NbJoursChauffe10 > 0 Then
                CoefChauffage10 = BesoinChauffageMensuel10 * 1000 / SommeDegresHeures10
            Else
                CoefChauffage10 = 0
            End If
            If NbJoursChauffe11 > 0 Then
                CoefChauffage11 = BesoinChauffageMensuel11 * 1000 / SommeDegresHeures11
            Else
                CoefChauffage11 = 0
            End If
            If NbJoursChauffe12 > 0 Then
                CoefChauffage12 = BesoinChauffageMensuel12 * 1000 / SommeDegresHeures12
            Else
                CoefChauffage12 = 0
            End If

            '-----Puissance horaire de chauffage
            For IndiceHeurePAC = 0 To 8760
                ' The hour, DegresHeures and the twelve heating coefficients go to
                ' ValAnnuellesDepuisMensuelles, and the hour's heating power is read back from
                ' PuissanceChauffage.
                ValAnnuellesDepuisMensuelles(IndiceHeurePAC, DegresHeures, CoefChauffage1, CoefChauffage2, CoefChauffage3, CoefChauffage4, CoefChauffage5, CoefChauffage6, CoefChauffage7, CoefChauffage8, CoefChauffage9, CoefChauffage10, CoefChauffage11, CoefChauffage12, PuissanceChauffage)
            Next

            ' Monthly heating totals after the division by 1000. These totals and the others are
            ' overwritten on each pass, so the values charted at the end come from the second
            ' pass.
            SommeMensuelle(PuissanceChauffage, TotalChauffage1, TotalChauffage2, TotalChauffage3, TotalChauffage4, TotalChauffage5, TotalChauffage6, TotalChauffage7, TotalChauffage8, TotalChauffage9, TotalChauffage10, TotalChauffage11, TotalChauffage12)
            TotalChauffage1 = TotalChauffage1 / 1000
            TotalChauffage2 = TotalChauffage2 / 1000
            TotalChauffage3 = TotalChauffage3 / 1000
            TotalChauffage4 = TotalChauffage4 / 1000
            TotalChauffage5 = TotalChauffage5 / 1000
            TotalChauffage6 = TotalChauffage6 / 1000
            TotalChauffage7 = TotalChauffage7 / 1000
            TotalChauffage8 = TotalChauffage8 / 1000
            TotalChauffage9 = TotalChauffage9 / 1000
            TotalChauffage10 = TotalChauffage10 / 1000
            TotalChauffage11 = TotalChauffage11 / 1000
            TotalChauffage12 = TotalChauffage12 / 1000

            '-----Puissance horaire totale du réseau
            For IndiceHeurePAC = 0 To 8760
                ' The network power is the sum of the four components. On the first pass, this is
                ' the power the second pass feeds into the fixed-flow return temperature.
                PuissanceReseau(IndiceHeurePAC) = PuissanceChauffage(IndiceHeurePAC) + PuissancePertes(IndiceHeurePAC) + PuissanceUsage(IndiceHeurePAC) + PuissanceECS(IndiceHeurePAC)
            Next

            SommeMensuelle(PuissanceReseau, TotalReseau1, TotalReseau2, TotalReseau3, TotalReseau4, TotalReseau5, TotalReseau6, TotalReseau7, TotalReseau8, TotalReseau9, TotalReseau10, TotalReseau11, TotalReseau12)
            TotalReseau1 = TotalReseau1 / 1000
            TotalReseau2 = TotalReseau2 / 1000
            TotalReseau3 = TotalReseau3 / 1000
            TotalReseau4 = TotalReseau4 / 1000
            TotalReseau5 = TotalReseau5 / 1000
            TotalReseau6 = TotalReseau6 / 1000
            TotalReseau7 = TotalReseau7 / 1000
            TotalReseau8 = TotalReseau8 / 1000
            TotalReseau9 = TotalReseau9 / 1000
            TotalReseau10 = TotalReseau10 / 1000
            TotalReseau11 = TotalReseau11 / 1000
            TotalReseau12 = TotalReseau12 / 1000

            '-----Débit et température de retour du réseau
            For IndiceHeurePAC = 0 To 8760
                ' The flow follows the same three-way choice as the return temperature: the two
                ' named modes first, then the seasonal law for any other value.
                If Me.Project.Reseau.ChoixTret = "Débit fixe - Température variable" Then
                    If TdepMatrice(IndiceHeurePAC) = TretMatrice(IndiceHeurePAC) Then
                        ' Equal supply and return temperatures would divide by zero, so the flow
                        ' is set to 0.
                        DebitReseau(IndiceHeurePAC) = 0
                    Else
                        ' Example: a power of 11630 and a 20-degree drop give 11630 / 20 * 0.86 =
                        ' 500.09.
                        DebitReseau(IndiceHeurePAC) = PuissanceReseau(IndiceHeurePAC) / (TdepMatrice(IndiceHeurePAC) - TretMatrice(IndiceHeurePAC)) * 0.86
                    End If
                ElseIf Me.Project.Reseau.ChoixTret = "Débit variable - Température fixe" Then
                    ' The flow never drops below the mode's minimum flow. In that case the actual
                    ' return temperature is recomputed below.
                    DebitReseau(IndiceHeurePAC) = System.Math.Max(Me.Project.Reseau.QretVarFixe, PuissanceReseau(IndiceHeurePAC) / (TdepMatrice(IndiceHeurePAC) - TretMatrice(IndiceHeurePAC)) * 0.86)
                ElseIf EtatChauffageMatrice(IndiceHeurePAC) = 1 Then
                    ' In the law-based mode, the minimum flow is QretVarVarC during heating and
                    ' QretVarVar otherwise.
                    DebitReseau(IndiceHeurePAC) = System.Math.Max(Me.Project.Reseau.QretVarVarC, PuissanceReseau(IndiceHeurePAC) / (TdepMatrice(IndiceHeurePAC) - TretMatrice(IndiceHeurePAC)) * 0.86)
                Else
                    DebitReseau(IndiceHeurePAC) = System.Math.Max(Me.Project.Reseau.QretVarVar, PuissanceReseau(IndiceHeurePAC) / (TdepMatrice(IndiceHeurePAC) - TretMatrice(IndiceHeurePAC)) * 0.86)
                End If

                ' When the flow is not held at its minimum, this gives back Tret exactly: Tdep - P
                ' / (P / (Tdep - Tret) * 0.86) * 0.86 = Tret. When Max has raised the flow to the
                ' minimum, the same power over a larger flow gives a smaller drop, so the actual
                ' return temperature ends up above Tret.
                If TdepMatrice(IndiceHeurePAC) = TretMatrice(IndiceHeurePAC) Then
                    TretourReseauMatrice(IndiceHeurePAC) = TdepMatrice(IndiceHeurePAC)
                Else
                    ' Example: Tdep 70, a power of 20000 and a flow raised to 1000 give 70 - 20 *
                    ' 0.86 = 52.8.
                    TretourReseauMatrice(IndiceHeurePAC) = TdepMatrice(IndiceHeurePAC) - PuissanceReseau(IndiceHeurePAC) / DebitReseau(IndiceHeurePAC) * 0.86
                End If
            Next

        Next

        '-----Heure 0 : conditions de base

        TextMatrice(0) = Meteos(StationMeteo.SelectedIndex).TextBase
        ' After both passes, hour 0 is replaced with extreme values: the station's base outdoor
        ' temperature, the lowest cold-water and ground temperatures seen, heating state 1, and
        ' below, the peak loss, fixed-use and hot-water powers. The row written for hour 0
        ' therefore describes a peak case rather than a recorded hour.
        TeauFroide(0) = TeauFroideMin
        TsolMatrice(0) = TsolMin
        EtatChauffageMatrice(0) = 1

        If Me.Project.Reseau.ChoixTdep = "Fixe" Then
            If EtatChauffageMatrice(0) = 1 Then
                TdepMatrice(0) = Me.Project.Reseau.TdepFixeC
            Else
                TdepMatrice(0) = Me.Project.Reseau.TdepFixe
            End If
        Else
            If EtatChauffageMatrice(0) = 1 Then
                TdepMatrice(0) = System.Math.Max(Me.Project.Reseau.TdepVar2C, System.Math.Min(Me.Project.Reseau.TdepVar1C, A1TdepC * Convert.ToString(TableauMeteo(0, 4)) + OrdonneeOrigineTdepC))
            Else
                TdepMatrice(0) = System.Math.Max(Me.Project.Reseau.TdepVar2, System.Math.Min(Me.Project.Reseau.TdepVar1, A1Tdep * Convert.ToString(TableauMeteo(0, 4)) + OrdonneeOrigineTdep))
            End If
        End If

        ' Each maximum was tracked over both passes, and each pass's own hour-0 values are
        ' included in it.
        PuissancePertes(0) = PuissancePertesMax
        PuissanceUsage(0) = PuissanceUsageMax
        PuissanceECS(0) = PuissanceECSMax

        If EtatChauffageMatrice(0) = 1 Then
            ' Hour 0 applies no hourly profile factor, unlike the loop above.
            DegresHeures(0) = System.Math.Max(0, 15 - TextMatrice(0))
        Else
            DegresHeures(0) = 0
        End If

        ' Hour 0 always uses the January heating coefficient.
        PuissanceChauffage(0) = DegresHeures(0) * CoefChauffage1
        ' The hour-0 network power is rebuilt from these components, replacing the sum the passes
        ' produced at that index.
        PuissanceReseau(0) = PuissancePertes(0) + PuissanceUsage(0) + PuissanceECS(0) + PuissanceChauffage(0)

        ' The hour-0 return temperature follows the same rules as in the passes. In fixed-flow
        ' mode it uses the power just computed above.
        If Me.Project.Reseau.ChoixTret = "Débit fixe - Température variable" Then
            If EtatChauffageMatrice(0) = 1 Then
                ' Example: a power of 30000 and QretFixeC 1500 with Tdep 70 give Tret = 50.
                TretMatrice(0) = TdepMatrice(0) - PuissanceReseau(0) / Me.Project.Reseau.QretFixeC
            Else
                TretMatrice(0) = TdepMatrice(0) - PuissanceReseau(0) / Me.Project.Reseau.QretFixe
            End If
        ElseIf Me.Project.Reseau.ChoixTret = "Débit variable - Température fixe" Then
            If EtatChauffageMatrice(0) = 1 Then
                TretMatrice(0) = Me.Project.Reseau.TretFixeC
            Else
                TretMatrice(0) = Me.Project.Reseau.TretFixe
            End If
        ElseIf EtatChauffageMatrice(0) = 1 Then
            If Convert.ToString(TableauMeteo(0, 4)) >= Me.Project.Reseau.TretextVar3C Then
                TretMatrice(0) = Me.Project.Reseau.TretVar3C
            ElseIf Convert.ToString(TableauMeteo(0, 4)) < Me.Project.Reseau.TretextVar3C And Convert.ToString(TableauMeteo(0, 4)) >= Me.Project.Reseau.TretextVar2C Then
                TretMatrice(0) = A3Tret3C * TableauMeteo(0, 4) + OrdonneeOrigineTret3C
            ElseIf Convert.ToString(TableauMeteo(0, 4)) < Me.Project.Reseau.TretextVar2C And Convert.ToString(TableauMeteo(0, 4)) >= TextMoyVar1C Then
                TretMatrice(0) = A2Tret2C * TableauMeteo(0, 4) + OrdonneeOrigineTret2C
            Else
                TretMatrice(0) = A1Tret1C * TableauMeteo(0, 4) + OrdonneeOrigineTret1C
            End If
        Else
            If Convert.ToString(TableauMeteo(0, 4)) >= Me.Project.Reseau.TretextVar3 Then
                TretMatrice(0) = Me.Project.Reseau.TretVar3
            ElseIf Convert.ToString(TableauMeteo(0, 4)) < Me.Project.Reseau.TretextVar3 And Convert.ToString(TableauMeteo(0, 4)) >= Me.Project.Reseau.TretextVar2 Then
                TretMatrice(0) = A3Tret3 * TableauMeteo(0, 4) + OrdonneeOrigineTret3
            ElseIf Convert.ToString(TableauMeteo(0, 4)) < Me.Project.Reseau.TretextVar2 And Convert.ToString(TableauMeteo(0, 4)) >= TextMoyVar1 Then
                TretMatrice(0) = A2Tret2 * TableauMeteo(0, 4) + OrdonneeOrigineTret2
            Else
                TretMatrice(0) = A1Tret1 * TableauMeteo(0, 4) + OrdonneeOrigineTret1
            End If
        End If

        ' The flow and actual return temperature for hour 0 repeat the rules of the pass loop,
        ' applied to the hour-0 values.
        If Me.Project.Reseau.ChoixTret = "Débit fixe - Température variable" Then
            If TdepMatrice(0) = TretMatrice(0) Then
                DebitReseau(0) = 0
            Else
                DebitReseau(0) = PuissanceReseau(0) / (TdepMatrice(0) - TretMatrice(0)) * 0.86
            End If
        ElseIf Me.Project.Reseau.ChoixTret = "Débit variable - Température fixe" Then
            DebitReseau(0) = System.Math.Max(Me.Project.Reseau.QretVarFixe, PuissanceReseau(0) / (TdepMatrice(0) - TretMatrice(0)) * 0.86)
        ElseIf EtatChauffageMatrice(0) = 1 Then
            DebitReseau(0) = System.Math.Max(Me.Project.Reseau.QretVarVarC, PuissanceReseau(0) / (TdepMatrice(0) - TretMatrice(0)) * 0.86)
        Else
            DebitReseau(0) = System.Math.Max(Me.Project.Reseau.QretVarVar, PuissanceReseau(0) / (TdepMatrice(0) - TretMatrice(0)) * 0.86)
        End If

        If TdepMatrice(0) = TretMatrice(0) Then
            TretourReseauMatrice(0) = TdepMatrice(0)
        Else
            TretourReseauMatrice(0) = TdepMatrice(0) - PuissanceReseau(0) / DebitReseau(0) * 0.86
        End If

        '-------------------
        'Ecriture du fichier Besoin
        '-------------------

        Me.Project.Reseau.Fichier = "Besoin.txt"
        ' Directory_Calcul is joined to the file name with no separator added, so it must already
        ' end with one. Project.Reseau.Fichier is overwritten for each file and ends as
        ' DonneesReseau.txt.
        FileName = Directory_Calcul & "Besoin.txt"
        ' The header declares 8761 rows of 4 columns, which must match the loop below.
        ' Convert.ToString uses the current culture, so the decimal separator follows the system
        ' settings. Encoding.Default is the system ANSI code page.
        Using FichierDonnees As New StreamWriter(FileName, False, Encoding.Default)
            ' The file starts with a "#1" line and a typed header line, and the numeric rows
            ' follow.
            ligne = "#1"
            FichierDonnees.WriteLine(ligne)
            ligne = "double Besoin(8761,4)   # comment line " & vbTab
            FichierDonnees.WriteLine(ligne)
            ' One row per hour from 0 to 8760: time in seconds, supply temperature, actual return
            ' temperature and flow.
            For IndiceHeurePAC = 0 To 8760
                ' The first column is time in seconds. Hour 8760 gives 31,536,000, which fits in
                ' an Integer.
                ligne = Convert.ToString(IndiceHeurePAC * 3600) & " " & Convert.ToString(TdepMatrice(IndiceHeurePAC)) & " " & Convert.ToString(TretourReseauMatrice(IndiceHeurePAC)) & " " & Convert.ToString(DebitReseau(IndiceHeurePAC))
                FichierDonnees.WriteLine(ligne)
            Next
        End Using

        '-------------------
        'Ecriture du fichier Tsol
        '-------------------

        Me.Project.Reseau.Fichier = "Tsol.txt"
        ' Tsol.txt has the same two-line header layout and the same time column as Besoin.txt, so
        ' the two files line up row for row.
        FileName = Directory_Calcul & "Tsol.txt"
        ' Passing False to StreamWriter truncates any existing file instead of appending, here and
        ' for the other two files.
        Using FichierTsol As New StreamWriter(FileName, False, Encoding.Default)
            ligne = "#1"
            FichierTsol.WriteLine(ligne)
            ' The header declares 8761 rows of 2 columns: time in seconds and ground temperature.
            ligne = "double Tsol(8761,2)   # comment line " & vbTab
            FichierTsol.WriteLine(ligne)
            For IndiceHeurePAC = 0 To 8760
                ' Example: hour 2 writes 7200 followed by that hour's ground temperature.
                ligne = Convert.ToString(IndiceHeurePAC * 3600) & " " & Convert.ToString(TsolMatrice(IndiceHeurePAC))
                FichierTsol.WriteLine(ligne)
            Next
        End Using

        '-------------------
        'Ecriture du fichier DonneesReseau et des graphiques
        '-------------------

        Me.Project.Reseau.Fichier = "DonneesReseau.txt"
        FileName = Directory_Calcul & "DonneesReseau.txt"
        ' This file and the hourly charts are filled row by row in the same loop.
        Using FichierDonneesReseau As New StreamWriter(FileName, False, Encoding.Default)
            ' The header lists 16 column names and must stay in the same order as the values
            ' written per row. The Tpertes column holds EcartT.
            ligne = "Heure Jour Text Teau_Froide Tsol PériodeChauffe TdépartRéseau TretourRéseauTH Tpertes Ppertes Pfixes PECS Pchauffe Preseau DebitReseau TretourReseau"
            FichierDonneesReseau.WriteLine(ligne)

            ' The series are cleared first so that a rerun does not add a second year of points.
            Chart_DonneesReseau.Series(0).Points.Clear()
            Chart_DonneesReseau.Series(1).Points.Clear()
            Chart_DonneesReseau.Series(2).Points.Clear()
            ' The monthly-balance series are cleared here, although their points are added only
            ' after this file is closed.
            Chart_BilansMensuels.Series(0).Points.Clear()
            Chart_BilansMensuels.Series(1).Points.Clear()
            Chart_BilansMensuels.Series(2).Points.Clear()
            Chart_BilansMensuels.Series(3).Points.Clear()
            Chart_ProfilDeCharge.Series(0).Points.Clear()
            Chart_ProfilDeCharge.Series(1).Points.Clear()
            Chart_ProfilDeCharge.Series(2).Points.Clear()
            Chart_ProfilDeCharge.Series(3).Points.Clear()
            Chart_ProfilDeCharge.Series(4).Points.Clear()
            Chart_Monotone.Series(0).Points.Clear()
            Chart_Monotone.Series(1).Points.Clear()
            Chart_Monotone.Series(2).Points.Clear()
            Chart_Monotone.Series(3).Points.Clear()

            For IndiceHeurePAC = 0 To 8760
                ' The sixteen values are separated by single spaces. The TretourRéseauTH column
                ' receives TretMatrice, the law's target, while the last column holds the actual
                ' return temperature after the flow limits.
                ligne = Convert.ToString(IndiceHeurePAC) & " " & Convert.ToString(JourMatrice(IndiceHeurePAC)) & " " & Convert.ToString(TextMatrice(IndiceHeurePAC)) & " " & Convert.ToString(TeauFroide(IndiceHeurePAC)) & " " & Convert.ToString(TsolMatrice(IndiceHeurePAC)) & " " & Convert.ToString(EtatChauffageMatrice(IndiceHeurePAC)) & " " & Convert.ToString(TdepMatrice(IndiceHeurePAC)) & " " & Convert.ToString(TretMatrice(IndiceHeurePAC)) & " " & Convert.ToString(EcartTMatrice(IndiceHeurePAC)) & " " & Convert.ToString(PuissancePertes(IndiceHeurePAC)) & " " & Convert.ToString(PuissanceUsage(IndiceHeurePAC)) & " " & Convert.ToString(PuissanceECS(IndiceHeurePAC)) & " " & Convert.ToString(PuissanceChauffage(IndiceHeurePAC)) & " " & Convert.ToString(PuissanceReseau(IndiceHeurePAC)) & " " & Convert.ToString(DebitReseau(IndiceHeurePAC)) & " " & Convert.ToString(TretourReseauMatrice(IndiceHeurePAC))
                FichierDonneesReseau.WriteLine(ligne)

                ' These three series are plotted against outdoor temperature, not time: supply
                ' temperature, actual return temperature and flow.
                Chart_DonneesReseau.Series(0).Points.AddXY(TextMatrice(IndiceHeurePAC), TdepMatrice(IndiceHeurePAC))
                Chart_DonneesReseau.Series(1).Points.AddXY(TextMatrice(IndiceHeurePAC), TretourReseauMatrice(IndiceHeurePAC))
                Chart_DonneesReseau.Series(2).Points.AddXY(TextMatrice(IndiceHeurePAC), DebitReseau(IndiceHeurePAC))
                ' The load-profile series are plotted against the hour: series 4 is losses, 3
                ' fixed use, 2 hot water, 1 heating and 0 outdoor temperature.
                Chart_ProfilDeCharge.Series(4).Points.AddXY(IndiceHeurePAC, PuissancePertes(IndiceHeurePAC))
                Chart_ProfilDeCharge.Series(3).Points.AddXY(IndiceHeurePAC, PuissanceUsage(IndiceHeurePAC))
                Chart_ProfilDeCharge.Series(2).Points.AddXY(IndiceHeurePAC, PuissanceECS(IndiceHeurePAC))
                Chart_ProfilDeCharge.Series(1).Points.AddXY(IndiceHeurePAC, PuissanceChauffage(IndiceHeurePAC))
                Chart_ProfilDeCharge.Series(0).Points.AddXY(IndiceHeurePAC, TextMatrice(IndiceHeurePAC))

                ' Columns 0 to 4 of PuissancesMatrice mirror the hour's component powers and
                ' total.
                PuissancesMatrice(IndiceHeurePAC, 0) = PuissancePertes(IndiceHeurePAC)
                PuissancesMatrice(IndiceHeurePAC, 1) = PuissanceUsage(IndiceHeurePAC)
                PuissancesMatrice(IndiceHeurePAC, 2) = PuissanceECS(IndiceHeurePAC)
                PuissancesMatrice(IndiceHeurePAC, 3) = PuissanceChauffage(IndiceHeurePAC)
                PuissancesMatrice(IndiceHeurePAC, 4) = PuissanceReseau(IndiceHeurePAC)
                ' A separate copy, so that sorting does not disturb the chronological
                ' PuissanceReseau that the matching search reads.
                PuissanceReseauTriee(IndiceHeurePAC) = PuissanceReseau(IndiceHeurePAC)
            Next
        End Using

        '-----Monotone de puissance

        Array.Sort(PuissanceReseauTriee, 0, 8761)

        ' For each sorted total, this finds an hour with the same total so the four components can
        ' be plotted in the same order. When several hours tie, the last match wins. The scan
        ' makes about 8761 * 8761, or 77 million, comparisons.
        For IndiceHeurePAC = 0 To 8760
            For k = 0 To 8760
                ' Exact Single equality is enough here, because every sorted value is a copy of
                ' some entry of PuissanceReseau, so each sorted slot finds at least one match.
                If PuissanceReseauTriee(IndiceHeurePAC) = PuissanceReseau(k) Then
                    PuissancesTriees(IndiceHeurePAC, 4) = PuissanceReseau(k)
                    PuissancesTriees(IndiceHeurePAC, 0) = PuissancePertes(k)
                    PuissancesTriees(IndiceHeurePAC, 1) = PuissanceUsage(k)
                    PuissancesTriees(IndiceHeurePAC, 2) = PuissanceECS(k)
                    PuissancesTriees(IndiceHeurePAC, 3) = PuissanceChauffage(k)
                End If
            Next
            ' The x value 8760 - i reverses the ascending sort. The largest total, at i = 8760,
            ' plots at x = 0 and the smallest at x = 8760, which gives a descending duration
            ' curve.
            Chart_Monotone.Series(0).Points.AddXY(8760 - IndiceHeurePAC, PuissancesTriees(IndiceHeurePAC, 0))
            Chart_Monotone.Series(1).Points.AddXY(8760 - IndiceHeurePAC, PuissancesTriees(IndiceHeurePAC, 1))
            Chart_Monotone.Series(2).Points.AddXY(8760 - IndiceHeurePAC, PuissancesTriees(IndiceHeurePAC, 2))
            Chart_Monotone.Series(3).Points.AddXY(8760 - IndiceHeurePAC, PuissancesTriees(IndiceHeurePAC, 3))
        Next

        '-----Bilans mensuels

        Chart_BilansMensuels.Series(0).Points.AddXY(1, TotalPertes1)
        ' One point per month and series: x is the month number from 1 to 12, and series 0 is
        ' losses, 1 fixed use, 2 hot water and 3 heating.
        Chart_BilansMensuels.Series(1).Points.AddXY(1, TotalUsage1)
        Chart_BilansMensuels.Series(2).Points.AddXY(1, TotalECS1)
        Chart_BilansMensuels.Series(3).Points.AddXY(1, TotalChauffage1)
        Chart_BilansMensuels.Series(0).Points.AddXY(2, TotalPertes2)
        Chart_BilansMensuels.Series(1).Points.AddXY(2, TotalUsage2)
        Chart_BilansMensuels.Series(2).Points.AddXY(2, TotalECS2)
        Chart_BilansMensuels.Series(3).Points.AddXY(2, TotalChauffage2)
        Chart_BilansMensuels.Series(0).Points.AddXY(3, TotalPertes3)
        Chart_BilansMensuels.Series(1).Points.AddXY(3, TotalUsage3)
        Chart_BilansMensuels.Series(2).Points.AddXY(3, TotalECS3)
        Chart_BilansMensuels.Series(3).Points.AddXY(3, TotalChauffage3)
        Chart_BilansMensuels.Series(0).Points.AddXY(4, TotalPertes4)
        Chart_BilansMensuels.Series(1).Points.AddXY(4, TotalUsage4)
        Chart_BilansMensuels.Series(2).Points.AddXY(4, TotalECS4)
        Chart_BilansMensuels.Series(3).Points.AddXY(4, TotalChauffage4)
        Chart_BilansMensuels.Series(0).Points.AddXY(5, TotalPertes5)
        Chart_BilansMensuels.Series(1).Points.AddXY(5, TotalUsage5)
        Chart_BilansMensuels.Series(2).Points.AddXY(5, TotalECS5)
        Chart_BilansMensuels.Series(3).Points.AddXY(5, TotalChauffage5)
        Chart_BilansMensuels.Series(0).Points.AddXY(6, TotalPertes6)
        Chart_BilansMensuels.Series(1).Points.AddXY(6, TotalUsage6)
        Chart_BilansMensuels.Series(2).Points.AddXY(6, TotalECS6)
        Chart_BilansMensuels.Series(3).Points.AddXY(6, TotalChauffage6)
        Chart_BilansMensuels.Series(0).Points.AddXY(7, TotalPertes7)
        Chart_BilansMensuels.Series(1).Points.AddXY(7, TotalUsage7)
        Chart_BilansMensuels.Series(2).Points.AddXY(7, TotalECS7)
        Chart_BilansMensuels.Series(3).Points.AddXY(7, TotalChauffage7)
        Chart_BilansMensuels.Series(0).Points.AddXY(8, TotalPertes8)
        Chart_BilansMensuels.Series(1).Points.AddXY(8, TotalUsage8)
        Chart_BilansMensuels.Series(2).Points.AddXY(8, TotalECS8)
        Chart_BilansMensuels.Series(3).Points.AddXY(8, TotalChauffage8)
        Chart_BilansMensuels.Series(0).Points.AddXY(9, TotalPertes9)
        Chart_BilansMensuels.Series(1).Points.AddXY(9, TotalUsage9)
        Chart_BilansMensuels.Series(2).Points.AddXY(9, TotalECS9)
        Chart_BilansMensuels.Series(3).Points.AddXY(9, TotalChauffage9)
        Chart_BilansMensuels.Series(0).Points.AddXY(10, TotalPertes10)
        Chart_BilansMensuels.Series(1).Points.AddXY(10, TotalUsage10)
        Chart_BilansMensuels.Series(2).Points.AddXY(10, TotalECS10)
        Chart_BilansMensuels.Series(3).Points.AddXY(10, TotalChauffage10)
        Chart_BilansMensuels.Series(0).Points.AddXY(11, TotalPertes11)
        Chart_BilansMensuels.Series(1).Points.AddXY(11, TotalUsage11)
        Chart_BilansMensuels.Series(2).Points.AddXY(11, TotalECS11)
        Chart_BilansMensuels.Series(3).Points.AddXY(11, TotalChauffage11)
        Chart_BilansMensuels.Series(0).Points.AddXY(12, TotalPertes12)
        Chart_BilansMensuels.Series(1).Points.AddXY(12, TotalUsage12)
        Chart_BilansMensuels.Series(2).Points.AddXY(12, TotalECS12)
        Chart_BilansMensuels.Series(3).Points.AddXY(12, TotalChauffage12)

    End Sub

#End Region

End Class
