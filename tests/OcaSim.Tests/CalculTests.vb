''' <summary>
''' "Lancement du Calcul", onglet économique et "Export Résultat en XML", depuis le formulaire du
''' programme, sur la météo livrée et un fichier besoin écrit ici.
''' </summary>
Public Class CalculTests

    ''' <summary>
    ''' Recursive and depth first, each control comes before all of its descendants, so combo boxes
    ''' nested inside a dialog's panels are found.
    ''' </summary>
    Private Shared Function Controles(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Controles(x)))
    End Function

    ''' <summary>Écrit un besoin horaire dans Etudes\ et le choisit par "Sélectionner un fichier besoin".</summary>
    Private Shared Sub ChoisirBesoin(ByVal f As Principal)
        ' Two header lines come first, then 8761 hourly lines for hours 0 to 8760. The flow
        ' follows a cosine between 1000 and 5000: h = 0 gives 5000 and h = 4380 gives 3000 − 2000
        ' = 1000.
        Dim Fichier = Path.Combine(Environment.CurrentDirectory, "Etudes", "besoin.txt")
        Dim Lignes As New List(Of String) From {"Besoin du réseau", "Heure;Tdepart;Tretour;Debit"}
        For h = 0 To 8760
            Lignes.Add(h & ";75;45;" & CInt(3000 + 2000 * Math.Cos(2 * Math.PI * h / 8760)))
        Next
        File.WriteAllLines(Fichier, Lignes)
        ChoisirFichier(Fichier, Sub() f.Button_SelectionnerFichierBesoin.PerformClick())
        ' The form must hold the exact path written here, which shows the dialog returned it.
        Assert.Equal(Fichier, f.ReadFileNameBesoin)
    End Sub

    ''' <summary>Lance l'action ; la boîte de fichier qu'elle ouvre reçoit ce nom, puis est validée.</summary>
    Friend Shared Sub ChoisirFichier(ByVal Fichier As String, ByVal action As Action)
        ActionDialogue = Sub(d)
                             ' The handler fills the first combo box whose text is still empty,
                             ' then clicks the dialog's accept button.
                             Controles(d).OfType(Of ComboBox).First(Function(c) c.Text = "").Text = Fichier
                             CType(d.AcceptButton, Button).PerformClick()
                         End Sub
        Try
            Sur(action)
        Finally
            ' Clearing the handler in Finally means a failed action cannot leave it armed for
            ' dialogs opened by later tests.
            ActionDialogue = Nothing
        End Try
    End Sub

    Private Shared Function Calcule(ByVal f As Principal) As List(Of String)
        ' The results tab is selected before the click. The list returned by Sur is what callers
        ' expect to be empty on a successful run.
        Return Sur(Sub()
                       f.Infogen.SelectedTab = f.TabPage_Resultats
                       f.Dymola_Generation.PerformClick()
                   End Sub)
    End Function

    Private Shared Function Mois(ByVal f As Principal, ByVal i As Integer, ByVal j As Integer) As Double
        ' Row i is the month and column j is the quantity. Annee reads the same column from the
        ' single annual row.
        Return CDbl(f.DataGridResultatsMensuels.Rows(i).Cells(j).Value)
    End Function

    Private Shared Function Annee(ByVal f As Principal, ByVal j As Integer) As Double
        Return CDbl(f.DataGridResultatsAnnuels.Rows(0).Cells(j).Value)
    End Function

    <Fact>
    Public Sub LeCalculRemplitGrillesGraphiquesEtEconomie()
        Dim f = Demarre()
        ChoisirBesoin(f)
        Assert.Empty(Calcule(f))
        Sur(Sub()
                ' irradiation, capteur, solaire utile, appoints 1 et 2, surchauffe : 12 mois = année
                For Each j In {0, 1, 2, 3, 4, 6}
                    ' Columns 0 to 4 and 6 are additive, so the twelve months must sum exactly to
                    ' the year. Column 5 is left out here and checked as a percentage from 0 to
                    ' 100.
                    Assert.Equal(Annee(f, j), Enumerable.Range(0, 12).Sum(Function(i) Mois(f, i, j)))
                Next
                ' Useful solar energy (column 2) must be at least 1 and never exceed the energy
                ' collected (column 1).
                Assert.InRange(Annee(f, 2), 1, Annee(f, 1))
                Assert.InRange(Annee(f, 5), 0, 100)
                Assert.InRange(CDbl(f.BoxTauxCouvSolaire.Text), 0.1, 100)
                Assert.True(CDbl(f.BoxProdSolaire.Text) > 0)
                Assert.True(CDbl(f.LabelCO2evite.Text) > 0)
                Assert.Equal(12, f.ChartCapteur.Series(0).Points.Count)
                Assert.Equal(12, f.ChartTCS.Series(0).Points.Count)
                ' The monthly chart must sum back to the grid's annual useful energy, which ties
                ' the chart to the same results.
                Assert.Equal(Annee(f, 2), f.ChartCapteur.Series(0).Points.Sum(Function(p) p.YValues(0)))
                ' économie : investissement, aide et LCOE
                Assert.True(CDbl(f.ECO_InvestHorsAide.Text) > CDbl(f.ECO_InvestAvecAide.Text))
                Assert.True(CDbl(f.ECO_AideTotale.Text) > 0)
                Assert.True(CDbl(f.ECO_LCOE.Text) > 0)
                Assert.True(f.ExportResultat.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeGraphiqueEconomiqueSuitCoutsEtAides()
        Dim f = Demarre()
        Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_économique
                ' Each tuple pairs a field with its value. The checks run after every single
                ' entry, so the chart has to update on each change, not only after the last one.
                For Each Saisie In {(f.ECO_CoutSolaireUnitaire, "1000"), (f.ECO_TauxAideCentraleSolaire, "40"),
                                    (f.ECO_CoutStockageUnitaire, "300"), (f.ECO_TauxAideStockage, "10"),
                                    (f.NombreCapteur, "60"), (f.VolumeBallon, "5")}
                    Saisie.Item1.Text = Saisie.Item2
                    ' centrale et stockage nets d'aide, puis leurs aides : la somme fait l'investissement
                    Dim Centrale = CDbl(f.ECO_CoutSolaireUnitaire.Text) * CDbl(f.SEntreeTotale.Text)
                    Dim Stockage = CDbl(f.ECO_CoutStockageUnitaire.Text) * CDbl(f.VolumeBallon.Text)
                    Dim Aide1 = CDbl(f.ECO_TauxAideCentraleSolaire.Text) / 100, Aide2 = CDbl(f.ECO_TauxAideStockage.Text) / 100
                    ' The four points are ordered as net plant, net storage, plant aid and storage
                    ' aid. For example, storage 300 × 5 = 1500 with 10 % aid gives 1350 net and
                    ' 150 aid.
                    Dim Attendu = {Centrale * (1 - Aide1), Stockage * (1 - Aide2), Centrale * Aide1, Stockage * Aide2}
                    Dim Points = f.ChartEco.Series(0).Points
                    Assert.Equal(4, Points.Count)
                    For i = 0 To 3
                        ' A relative tolerance of 0.01 % is allowed on each bar.
                        Assert.InRange(Points(i).YValues(0), Attendu(i) * 0.9999, Attendu(i) * 1.0001)
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub LExportEcritLEtudeEtSesResultats()
        Dim f = Demarre()
        ChoisirBesoin(f)
        Sur(Sub() f.NomProjet.Text = "Essai")
        Calcule(f)
        Dim Messages = Sur(Sub()
                               ' Saving first gives the study its name, so the export writes
                               ' Etudes\Essai_Projet.xml and reports that path in exactly one
                               ' message.
                               f.SauvegarderToolStripMenuItem2.PerformClick()
                               f.ExportResultat.PerformClick()
                           End Sub)
        Assert.Equal("Nom de fichier : " & f.Directory_Etudes & "Essai_Projet.xml", Assert.Single(Messages))
        Dim Xml As New Xml.XmlDocument
        Xml.Load(Path.Combine(Environment.CurrentDirectory, "Etudes", "Essai_Projet.xml"))
        Assert.Equal("Essai", Xml.SelectSingleNode("/ProjectResultat/Project/InfoGen/Nom").InnerText)
        ' The XML text is parsed as Single so it compares equal to the Single LCOE held by the
        ' form.
        Assert.Equal(f.Resultat.LCOE, CSng(Xml.SelectSingleNode("/ProjectResultat/Resultat/LCOE").InnerText))
        ' XPath counts from 1, so *[12] is element index 11. Once rounded, it must match the
        ' annual useful energy shown in the grid.
        Assert.Equal(Annee(f, 2), Math.Round(CDbl(Xml.SelectSingleNode("/ProjectResultat/Resultat/Energie_solaire_Utile/*[12]").InnerText)))
    End Sub

    <Fact>
    Public Sub SansDymosimLeCodeLeSignale()
        Dim Dossier = NouveauDossier()
        ' The engine is deleted before startup, so the calculation stops with the form's own
        ' message.
        File.Delete(Path.Combine(Dossier, "Calcul", "dymosim.exe"))
        Dim f = Demarre(Dossier)
        ChoisirBesoin(f)
        ' Le message du code, et aucun résultat n'est lu.
        Assert.Equal({"Le fichier dymosim.exe n'a pas été trouvé."}, Calcule(f))
        Assert.False(f.AffichageRapport.Enabled)
    End Sub

    <Fact>
    Public Sub PlusDeCapteursDonnentPlusDEnergieUtile()
        Dim f = Demarre()
        ChoisirBesoin(f)
        Calcule(f)
        ' The results of the first run are kept to compare against the larger field.
        Dim Utile40 = Annee(f, 2), Irr40 = Annee(f, 0)
        Sur(Sub() f.NombreCapteur.Text = "80")
        Calcule(f)
        Assert.True(Annee(f, 2) > Utile40)
        ' Going to 80 collectors must raise useful energy and keep the irradiation ratio between
        ' 1.95 and 2.05, which holds when the first run's field is half as large.
        Assert.InRange(Annee(f, 0) / Irr40, 1.95, 2.05)
        ' l'autre station livrée (ressource Marseille_15_mtgn) : plus de soleil qu'à Chambéry
        Dim Irr80 = Annee(f, 0)
        ' The station is chosen by its text. A full recalculation must then run with no message.
        Sur(Sub() f.StationMeteo.SelectedItem = "Marseille")
        Assert.Empty(Calcule(f))
        Assert.True(Annee(f, 0) > Irr80)
    End Sub

End Class
