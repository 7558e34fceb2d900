Imports System.Globalization

''' <summary>
''' Météo, capteurs, boucle, isolants et appoints, réseau de chaleur (travaux 8, 9, 11 à 16) et les
''' règles sur lesquelles ils reposent.
''' </summary>
Public Class MeteoReseauTests

    Private Shared Function Calcul(Nom As String) As String
        ' This is the Calcul folder under the current directory, where the form writes the
        ' engine's input files.
        Return Path.Combine(Environment.CurrentDirectory, "Calcul", Nom)
    End Function

    ''' <summary>Fichier météo horaire : ville et latitude, puis NbLignes lignes (heure 0 à ...),
    ''' la colonne Col de la ligne 100 valant Valeur.</summary>
    Private Shared Function FichierMeteo(Latitude As String, Optional NbLignes As Integer = 8761, Optional Col As Integer = -1, Optional Valeur As String = "") As String
        ' Columns are hour, day, global irradiance (100 from 8 h to 15 h, otherwise 0), diffuse 0,
        ' outdoor temperature from −5 to 18, humidity 80 and cold water 10.
        Dim Nom = Path.Combine(Path.GetTempPath, "meteo-" & Guid.NewGuid.ToString("N") & ".mto")
        Dim sb As New Text.StringBuilder("Essai" & vbTab & Latitude & vbLf)
        For h = 0 To NbLignes - 1
            Dim c = {CStr(h), CStr(h \ 24), If(h Mod 24 >= 8 And h Mod 24 < 16, "100", "0"), "0", CStr(h Mod 24 - 5), "80", "10"}
            ' Only row 100 is spoiled, so one bad value stands out in an otherwise valid file.
            If h = 100 And Col >= 0 Then c(Col) = Valeur
            sb.Append(String.Join(vbTab, c) & vbLf)
        Next
        File.WriteAllText(Nom, sb.ToString)
        Return Nom
    End Function

    Private Shared Sub Choisir(Chemin As String)
        Programme.ActionDialogue = Sub(d)
                                       ' The handler clears itself first, so it answers only the
                                       ' next dialog. A new Choisir call is needed for each
                                       ' dialog.
                                       Programme.ActionDialogue = Nothing
                                       d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Chemin
                                       ' The dialog's Open button is found by its English text,
                                       ' "Open".
                                       d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                   End Sub
    End Sub

    Private Shared Function Lignes(Nom As String) As String()()
        ' The engine files are separated by spaces.
        Return File.ReadAllLines(Calcul(Nom)).Select(Function(l) l.Split(" "c)).ToArray
    End Function

    Private Shared Function Nb(s As String) As Double
        ' The invariant culture keeps the dot decimal point whatever culture the thread uses.
        Return Double.Parse(s, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Lignes du fichier météo livré de Marseille, heure 0 en tête.</summary>
    Private Shared Function Marseille() As String()()
        ' Skip(1) drops the header, so the index equals the hour. Columns are separated by tabs.
        Return File.ReadAllLines(Path.Combine(Environment.CurrentDirectory, "Data", "Meteo", "Marseille-15-mtgn.txt")).Skip(1).Select(Function(l) l.Split(vbTab(0))).ToArray
    End Function

    <Fact>
    Public Sub ChoixStationMeteo()
        Dim f = Demarre()
        Dim Source = Marseille()
        ' Meteo.txt is deleted first, so the file read below can only come from selecting the
        ' station.
        File.Delete(Calcul("Meteo.txt"))
        Assert.Empty(Sur(Sub() f.StationMeteo.SelectedIndex = 14))
        Dim Meteo = File.ReadAllLines(Calcul("Meteo.txt"))
        Assert.Equal(8763, Meteo.Length)
        Assert.Equal("86400 " & String.Join(" ", Source(24).Skip(1)), Meteo(26))
        Sur(Sub()
                Assert.Equal({"Marseille", "-5"}, {f.ReseauMeteoSite.Text, f.ReseauMeteoTextRef.Text})
                ' Tref is the year's lowest outdoor temperature from column 4 of the source.
                Assert.Equal(Source.Min(Function(c) CSng(Nb(c(4)))), f.Project.Reseau.Tref)
            End Sub)
        ' The file behind station 0 fails to read, yet the site label still changes to "Trappes".
        Assert.Equal({"Erreur de lecture du fichier meteo: ErreurFichier"}, Sur(Sub() f.StationMeteo.SelectedIndex = 0))
        Sur(Sub() Assert.Equal("Trappes", f.ReseauMeteoSite.Text))
    End Sub

    <Fact>
    Public Sub FichierMeteoExterne()
        Dim f = Demarre()
        Choisir(FichierMeteo("45.78"))
        Assert.Empty(Sur(Sub()
                             ' Clicking the radio switches to file mode before the button opens
                             ' the dialog that Choisir answers.
                             f.RadioButton_DonneesClimatiques_Fichier.PerformClick()
                             f.Button_SelectionnerFichierClimatique.PerformClick()
                         End Sub))
        Sur(Sub()
                ' 8 sunny hours × 100 × 365 days = 292000, shown as "292".
                Assert.Equal({"45.7", "6.4", "292"}, {f.LabelFichierMeteo_Lat.Text, f.LabelFichierMeteo_TempExt.Text, f.LabelFichierMeteo_Irrad.Text})
                ' Id 1000 with library 0 is what the project records for an external file.
                Assert.Equal({1000, 0}, {f.Project.Meteo.IdStation, CInt(f.Project.Meteo.BibliothequeMeteo)})
            End Sub)
        ' Each case writes its own file and needs its own Choisir, since the handler clears itself
        ' after one dialog.
        For Each Cas In {(FichierMeteo("80"), "Erreur sur la latitude"), (FichierMeteo("45", 8000), "Nombre de lignes insuffisant."),
                         (FichierMeteo("45", , 0, "7"), "Erreur sur la colonne ""Heures"".")}
            Choisir(Cas.Item1)
            Assert.Equal({Cas.Item2}, Sur(Sub() f.Button_SelectionnerFichierClimatique.PerformClick()))
        Next
    End Sub

    <Theory>
    <InlineData("80", 8761, -1, "", "ErreurLatitude")>
    <InlineData("29.9", 8761, -1, "", "ErreurLatitude")>
    <InlineData("nord", 8761, -1, "", "ErreurLatitude")>
    <InlineData("45", 8000, -1, "", "NombreLigneInsuffisant")>
    <InlineData("45", 8761, 0, "99", "ErreurSurColonneHeure")>
    <InlineData("45", 8761, 1, "366", "ErreurSurColonneJour")>
    <InlineData("45", 8761, 2, "1201", "ErreurSurColonneIrradGlob")>
    <InlineData("45", 8761, 3, "-1", "ErreurSurColonneIrradDiffus")>
    <InlineData("45", 8761, 4, "36", "ErreurSurColonneTempExt")>
    <InlineData("45", 8761, 5, "humide", "ErreurSurColonneHumRelat")>
    <InlineData("45", 8761, 6, "31", "ErreurSurColonneTempEauFroide")>
    <InlineData("45", 0, -1, "", "ErreurFichier")>
    Public Sub LectureFichierMeteo_Controles(Lat As String, NbLignes As Integer, Col As Integer, Valeur As String, Attendu As String)
        Demarre()
        ' No file is written when the count is 0, so the relative name "absent.mto" does not exist
        ' and the file error is expected. Both 29.9 and 80 must be refused as latitudes.
        Dim Nom = If(NbLignes = 0, "absent.mto", FichierMeteo(Lat, NbLignes, Col, Valeur))
        Dim Message As String = Nothing, Ville As String = Nothing, Latitude, TMoy, Irrad As Single, NbL, NbC As Integer, Tableau As String(,) = Nothing
        Sur(Sub() Utilitaires.LectureFichierMeteo(Nom, Ville, Latitude, TMoy, Irrad, Tableau, New String(12) {}, NbL, NbC, Message))
        ' Only the returned message code is checked here.
        Assert.Equal(Attendu, Message)
    End Sub

    <Fact>
    Public Sub Capteurs()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_Config
                ' Choosing collector 1 copies its coefficients into the project and into the
                ' displayed fields.
                f.ComboNomCapteur.SelectedIndex = 1
                f.NombreCapteur.Text = "10"
                f.Slope.Text = "45"
                f.Azimuth.Text = "-20"
                Assert.Equal(f.Capteurs(1).eta0_SE, f.Project.Collector.eta0_SE)
                Assert.Equal(CStr(f.Capteurs(1).a1_SE), f.a1.Text)
                Assert.Equal({45.0F, -20.0F}, {f.Project.Collector.Slope, f.Project.Collector.Azim})
                f.Infogen.SelectedTab = f.TabPage_réseau
                ' After Button3 on the network tab, the selection survives and the total area is
                ' 10 times the collector's unit area.
                f.Button3.PerformClick()
                Assert.Equal(1, f.ComboNomCapteur.SelectedIndex)
                Assert.Equal(CStr(f.Capteurs(1).SEntree * 10), f.SEntreeTotale.Text)
                ' Each tuple holds a control, an invalid text, a valid text and the expected
                ' error. ValidateChildren is false while the error stands, then true once the
                ' valid text clears it.
                For Each c In {(f.NombreCapteur, "2.5", "12", "La valeur saisie doit être une valeur entière."),
                               (f.Slope, "95", "90", "La valeur saisie doit être inférieure à 90."),
                               (f.Azimuth, "-181", "180", "La valeur saisie doit être supérieure à -180.")}
                    c.Item1.Text = c.Item2
                    Assert.False(f.ValidateChildren())
                    Assert.Equal(c.Item4, f.ErrorProvider.GetError(c.Item1))
                    c.Item1.Text = c.Item3
                    Assert.True(f.ValidateChildren())
                    Assert.Equal("", f.ErrorProvider.GetError(c.Item1))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub DimensionnementBoucle()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_Config
                f.NombreCapteur.Text = "10"
                ' Button4 sizes the loop from the collector count. Both the diameter and the
                ' insulation thickness are expected at 22.2.
                f.Button4.PerformClick()
                ' 2.32 m² × 10 à 30 l/h.m² et 0.5 m/s : √(0.000386667 × 4 / π) = 22.19 mm
                Assert.Equal({"22.2", "22.2"}, {f.DiametreTuyaux.Text, f.EpaisseurIsolant.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub IsolantsBallonAppoints()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_Config
                f.ComboIsolantTuyau.SelectedIndex = 1
                f.ComboIsolantBallon.SelectedIndex = 2
                f.ComboEnergieAppoint1.SelectedIndex = 1
                f.ComboEnergieAppoint2.SelectedIndex = 2
                f.VolumeBallon.Text = "3"
                f.ComboMaintenanceAnnuelleBois.SelectedIndex = 1
                ' Choosing "Oui" for yearly maintenance shows the start-date fields.
                Assert.True(f.DebutMaintenanceBoisJour.Visible)
                f.FinMaintenanceBoisMois.Text = "Mars"
                ' The project is updated as soon as the lists change, before any button is
                ' clicked.
                Assert.Equal({0.03F, 0.036F, 0.227F, 0.324F}, {f.Project.Solar_loop.Kisolant, f.Project.Tank.KisolantBal, f.Project.Appoint_bois.CO2, f.Project.Appoint_gaz.CO2})
                f.Infogen.SelectedTab = f.TabPage_réseau
                f.Button3.PerformClick()
                Assert.Equal({"Mousse polyuréthane", "Mousse élastomère", "Gaz naturel", "Fioul domestique"},
                             {f.ComboIsolantTuyau.Text, f.ComboIsolantBallon.Text, f.ComboEnergieAppoint1.Text, f.ComboEnergieAppoint2.Text})
                Assert.Equal(3.0F, f.Project.Tank.Vbal)
                f.DebutMaintenanceBoisMois.Text = "Février"
            End Sub)
        ' Day 30 does not exist in Février, so the day goes back to 1.
        Assert.Equal({"Date incorrecte"}, Sur(Sub() f.DebutMaintenanceBoisJour.Text = "30"))
        Sur(Sub() Assert.Equal("1", f.DebutMaintenanceBoisJour.Text))
    End Sub

    <Fact>
    Public Sub DonneesReseauEtTotaux()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_réseau
                f.ReseauChoixTdep.SelectedIndex = 1
                ' Index 1, the variable departure, shows the extra group of settings.
                Assert.True(f.GroupBox44.Visible)
                f.ReseauDebJ.Text = "15"
                f.ReseauDebM.Text = "Septembre"
                f.Global1.Text = "1000"
                f.Button3.PerformClick()
                ' GlobalTotal sums the monthly entries: with 1000 in the first month the total is
                ' 6815.
                Assert.Equal("6815", f.GlobalTotal.Text)
                Assert.Equal({"15", "Septembre", "Variable"}, {f.Project.Reseau.DebJ, f.Project.Reseau.DebM, f.Project.Reseau.ChoixTdep})
                f.ReseauChoixEnergieProduite.SelectedIndex = 1
                ' Index 1 of the produced-energy choice makes the monthly usage boxes editable.
                Assert.False(f.Chauffage1.ReadOnly)
                f.Chauffage1.Text = "100"
                f.ECS1.Text = "20"
                f.Pertes2.Text = "5"
                f.Button3.PerformClick()
                ' Chauffage 100 plus ECS 20 gives 120 for month 1. The losses of 5 make month 2's
                ' total 5, and the overall total 125.
                Assert.Equal({"120", "5", "125", "100"}, {f.Total1.Text, f.Total2.Text, f.TotalTotal.Text, f.ChauffageTotal.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DatesImpossiblesRefusees()
        Dim f = Demarre()
        ' Liste du jour, liste du mois, jour, mois, choisi en dernier, jour et mois gardés, alerte.
        For Each Cas In {"ReseauDebJ ReseauDebM 29 Février J 1 Février 1", "ReseauDebJ ReseauDebM 31 Avril M 31 Janvier 1",
                         "ReseauFinJ ReseauFinM 31 Novembre J 1 Novembre 1", "ReseauFinJ ReseauFinM 30 Février M 30 Janvier 1",
                         "ReseauFinJ ReseauFinM 30 Avril J 30 Avril 0", "DebutMaintenanceBoisJour DebutMaintenanceBoisMois 31 Juin J 1 Juin 1",
                         "FinMaintenanceBoisJour FinMaintenanceBoisMois 31 Septembre M 31 Janvier 1",
                         "DebutMaintenanceGazJour DebutMaintenanceGazMois 29 Février M 29 Janvier 1",
                         "FinMaintenanceGazJour FinMaintenanceGazMois 31 Avril J 1 Avril 1"}
            ' Controls.Find searches nested controls and keeps the first match.
            Dim c = Cas.Split(" "c), J = f.Controls.Find(c(0), True)(0), M = f.Controls.Find(c(1), True)(0)
            Sur(Sub()
                    ' Each case starts from 1 Janvier, a valid date, so the single change is the
                    ' only thing judged.
                    J.Text = "1"
                    M.Text = "Janvier"
                End Sub)
            Dim Messages = Sur(Sub()
                                   ' With J last, the month is set first and the day change is the
                                   ' one tested. With M last, the order is reversed. For example,
                                   ' 31 then Avril resets the month and keeps 31.
                                   If c(4) = "J" Then M.Text = c(3) Else J.Text = c(2)
                                   If c(4) = "J" Then J.Text = c(2) Else M.Text = c(3)
                               End Sub)
            ' One case in the list, 30 Avril, is valid and must raise no message.
            Assert.Equal(If(c(7) = "1", "Date incorrecte", ""), String.Join("|", Messages))
            Sur(Sub() Assert.Equal(c(5) & " " & c(6), J.Text & " " & M.Text))
        Next
        ' Maintenance annuelle : une fin avant le début remet le début au 1er ou en janvier.
        Sur(Sub()
                ' Both dates are placed in Mars with the end on day 10, so a start day of 20 comes
                ' after the end.
                f.ComboMaintenanceAnnuelleBois.Text = "Oui"
                f.FinMaintenanceBoisMois.Text = "Mars"
                f.FinMaintenanceBoisJour.Text = "10"
                f.DebutMaintenanceBoisMois.Text = "Mars"
            End Sub)
        Assert.Equal({"Date de fin antérieure à la date de début"}, Sur(Sub() f.DebutMaintenanceBoisJour.Text = "20"))
        ' Moving the start month past the end is refused too, and afterwards the start reads 1
        ' Janvier.
        Assert.Equal({"Date de fin antérieure à la date de début"}, Sur(Sub() f.DebutMaintenanceBoisMois.Text = "Avril"))
        Sur(Sub() Assert.Equal("1 Janvier", f.DebutMaintenanceBoisJour.Text & " " & f.DebutMaintenanceBoisMois.Text))
    End Sub

    <Fact>
    Public Sub FichierReseau()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_réseau
                ' The first click happens before switching to Marseille (index 14). The second
                ' click, after the switch, must give no message.
                f.Button2.PerformClick()
                f.StationMeteo.SelectedIndex = 14
            End Sub)
        Assert.Empty(Sur(Sub() f.Button2.PerformClick()))
        For Each Nom In {"Besoin.txt", "Tsol.txt", "DonneesReseau.txt"}
            ' Besoin.txt and Tsol.txt have 2 header lines plus 8761 hours. DonneesReseau.txt has
            ' one header line fewer.
            Assert.Equal(If(Nom = "DonneesReseau.txt", 8762, 8763), File.ReadAllLines(Calcul(Nom)).Length)
        Next
        ' L'heure 0 prend la température de base de Marseille, l'heure 1 sa température horaire.
        Dim Reseau = Lignes("DonneesReseau.txt")
        ' Column 2 is the outdoor temperature. Row 1 (hour 0) holds the base −5, and row 2 holds
        ' Marseille's hour-1 value.
        Assert.Equal({-5, Nb(Marseille()(1)(4))}, {Nb(Reseau(1)(2)), Nb(Reseau(2)(2))})
        Sur(Sub()
                For Each g In {f.Chart_DonneesReseau, f.Chart_ProfilDeCharge, f.Chart_Monotone, f.Chart_BilansMensuels}
                    For Each s In g.Series
                        ' Hourly charts have 8761 points, and the monthly balance has 12.
                        Assert.Equal(If(g Is f.Chart_BilansMensuels, 12, 8761), s.Points.Count)
                    Next
                Next
                ' La monotone part (abscisse 0) de la plus forte puissance du réseau de l'année.
                Dim Pointe = 0.0
                ' The series are stacked, so their values at point 8760 add up to the network's
                ' total power there.
                For Each s In f.Chart_Monotone.Series
                    Pointe += s.Points(8760).YValues(0)
                Next
                ' That sum must equal the year's maximum of column 13, within 0.01.
                Assert.Equal(Reseau.Skip(1).Max(Function(l) Nb(l(13))), Pointe, 0.01)
            End Sub)
    End Sub

    <Fact>
    Public Sub EcritureReseau_LoiHoraireCasConnu()
        Dim f = Demarre()
        ' Usage fixe de 74.4 MWh en janvier seul (100 kW par heure), rien d'autre ; départ variable
        ' de 100 °C à -15 °C à 80 °C à 10 °C ; retour fixe 50 °C, débit minimal 2.
        Sur(Sub()
                ' January has 744 hours, so 74.4 MWh over 744 h is 100 kW each hour.
                f.Infogen.SelectedTab = f.TabPage_réseau
                f.ReseauChoixEnergieProduite.SelectedIndex = 1
                f.ReseauChoixTdep.SelectedIndex = 1
                f.UsageFixe1.Text = "74.4"
                f.ReseauQretVarFixe.Text = "2"
                f.Button2.PerformClick()
            End Sub)
        Dim Reseau = Lignes("DonneesReseau.txt")
        Dim Besoin = Lignes("Besoin.txt")
        For h = 1 To 8760
            ' Hour h is on line h + 1 here and on line h + 2 of Besoin.txt, which has two header
            ' lines.
            Dim l = Reseau(h + 1).Select(AddressOf Nb).ToArray
            Dim P = If(h <= 744, 100, 0)
            ' The departure law is −0.8 × outdoor temperature + 88, kept between 80 and 100. An
            ' outdoor temperature of 0 gives 88.
            Dim Tdep = Math.Max(80, Math.Min(100, -0.8 * l(2) + 88))
            ' Flow is P × 0.86 / ΔT with a floor of 2. At 88 °C the flow is 86 / 38 = 2.26.
            ' Outside January P is 0, so the flow is 2 and the return equals the departure.
            Dim Debit = Math.Max(2, P * 0.86 / (Tdep - 50))
            Dim Attendu = {P, P, Tdep, 50, Debit, Tdep - P * 0.86 / Debit, h * 3600, l(6), l(15), l(14)}
            ' Network columns 10, 13, 6, 7, 14 and 15 come first, then Besoin's seconds,
            ' departure, return and flow.
            Dim Lu = {l(10), l(13), l(6), l(7), l(14), l(15)}.Concat(Besoin(h + 2).Select(AddressOf Nb)).ToArray
            For i = 0 To 9
                Assert.Equal(Attendu(i), Lu(i), 0.001)
            Next
        Next
    End Sub

    <Fact>
    Public Sub FichierBesoinLuParLeCalcul()
        Dim f = Demarre()
        Dim Nom = Path.Combine(Path.GetTempPath, "besoin-" & Guid.NewGuid.ToString("N") & ".txt")
        ' Flow is h mod 7 + 1, so neighbouring hours differ: hour 0 gives 1, hour 1 gives 2 and
        ' hour 8760 gives 4.
        File.WriteAllText(Nom, "Besoin d'essai" & vbLf & "Heure;Tdep;Tret;Debit" & vbLf & String.Join(vbLf, Enumerable.Range(0, 8761).Select(Function(h) h & ";75;45;" & (h Mod 7 + 1))))
        Choisir(Nom)
        Sur(Sub()
                f.Button_SelectionnerFichierBesoin.PerformClick()
                f.Infogen.SelectedTab = f.TabPage_Resultats
                f.Dymola_Generation.PerformClick()
            End Sub)
        Dim Besoin = File.ReadAllLines(Calcul("Besoin.txt"))
        Assert.Equal({"0 75 45 1", "3600 75 45 2", "31536000 75 45 4"}, {Besoin(2), Besoin(3), Besoin(8762)})
    End Sub

End Class
