''' <summary>
''' Les deux fiches de rapport : ouvertes par leurs boutons après un calcul sur une
''' étude sauvegardée, remplies depuis Principal, image de la fiche, fermeture ; refus sans étude.
''' </summary>
Public Class RapportTests

    ''' <summary>Étude nommée, fichier besoin choisi, calcul lancé : comme un utilisateur.</summary>
    Private Function Calculee() As Principal
        ' Demarre copies the run folder into a fresh temporary folder and makes it the current
        ' directory, so the demand file below is written inside this test's own launch folder.
        Dim f = Demarre()
        Dim Besoin = Path.Combine(Environment.CurrentDirectory, "besoin.txt")
        Using w As New StreamWriter(Besoin)
            ' The file has a title line, a header line and then 8761 hourly rows (h = 0 to 8760).
            ' Supply is 80 and return is 50, and the flow follows a cosine: 5500 at h = 0 and h =
            ' 8760, and 500 at h = 4380.
            w.WriteLine("besoin") : w.WriteLine("heure;depart;retour;debit")
            For h = 0 To 8760
                w.WriteLine(h & ";80;50;" & CInt(3000 + 2500 * Math.Cos(2 * Math.PI * h / 8760)))
            Next
        End Using
        ' An empty message list means no message box appeared while the fields were filled and the
        ' calculation ran.
        Assert.Empty(Sur(Sub()
                             f.NomProjet.Text = "EtudeR"
                             f.Ville.Text = "Annecy"
                             f.ReadFileNameBesoin = Besoin
                             f.Infogen.SelectedTab = f.TabPage_Resultats
                             f.Dymola_Generation.PerformClick()
                         End Sub))
        Return f
    End Function

    ''' <summary>"Sauvegarder sous..." : le nom tapé dans la boîte, qui s'ouvre sur Etudes\.</summary>
    Private Sub SauveeSous(ByVal f As Principal)
        CalculTests.ChoisirFichier("EtudeR.ocasim", Sub() f.SauvergarderSousToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>
    ''' Ouvre la fiche par son bouton ; une fois affichée, clique dans sa barre de menus
    ''' "Créer une image de la fiche" puis "Fermer la fiche". Rend les messages et si elle s'est fermée.
    ''' </summary>
    Private Function Ouvre(ByVal fiche As Form, ByVal bouton As Button, ByRef fermee As Boolean) As List(Of String)
        ' Ferme and Erreur are filled by the Shown handler, which runs on the interface thread
        ' while the button click is still in progress.
        Dim Ferme As Boolean
        Dim Erreur As Exception = Nothing
        Dim h As EventHandler = Sub()
                                    Try
                                        fiche.MainMenuStrip.Items("Image").PerformClick()
                                        fiche.MainMenuStrip.Items("QuitterToolStripMenuItem1").PerformClick()
                                        ' Visibility is read right after "Fermer la fiche" and
                                        ' before DialogResult is set below, so it reflects only
                                        ' what the close item did.
                                        Ferme = Not fiche.Visible
                                    Catch ex As Exception
                                        Erreur = ex
                                    End Try
                                    ' Setting DialogResult ends a modal display, so the button
                                    ' click returns even if the menu clicks threw.
                                    fiche.DialogResult = DialogResult.Cancel
                                End Sub
        AddHandler fiche.Shown, h
        Dim m = Sur(Sub() bouton.PerformClick())
        ' The handler is detached so that a later showing of the same form instance does not
        ' repeat the clicks.
        RemoveHandler fiche.Shown, h
        If Erreur IsNot Nothing Then Throw New Exception(Erreur.ToString, Erreur)
        fermee = Ferme
        Return m
    End Function

    <Fact>
    Public Sub RapportOuvreRempliEtEcritSonImage()
        Dim f = Calculee()
        SauveeSous(f)
        Dim r As AffichageResultats = Nothing
        Sur(Sub()
                ' The form's default instance is cleared, so r is a new instance rather than one
                ' left by an earlier test on the shared interface thread.
                OcaSim.My.MyProject.Forms.m_AffichageResultats = Nothing
                r = OcaSim.My.MyProject.Forms.AffichageResultats
            End Sub)
        Dim Fermee As Boolean
        Dim m = Ouvre(r, f.AffichageRapport, Fermee)
        Dim Image = Path.Combine(Environment.CurrentDirectory, "Etudes", "EtudeR_Rapport.wmf")
        ' The only expected message is the file name notice, which puts Directory_Etudes directly
        ' before the file name.
        Assert.Equal({"Nom de fichier : " & f.Directory_Etudes & "EtudeR_Rapport.wmf"}, m)
        Assert.True(New FileInfo(Image).Length > 0)
        Assert.True(Fermee)
        Sur(Sub()
                Assert.Equal("EtudeR", r.NomProjet.Text)
                Assert.Equal("Annecy", r.Ville.Text)
                ' The total inlet area is the area of one collector times the number of
                ' collectors.
                Assert.Equal(CStr(f.Project.Collector.SEntree * f.Project.Collector.Nombre), r.SEntreeTotale.Text)
                Assert.Equal(CStr(f.Project.Tank.Vbal), r.VolumeBallon.Text)
                ' All 7 columns are compared, across the 12 monthly rows and the single annual
                ' row.
                For i = 0 To 6
                    For j = 0 To 11
                        Assert.Equal(f.DataGridResultatsMensuels.Rows(j).Cells(i).Value, r.DataGridResultatsMensuels.Rows(j).Cells(i).Value)
                    Next
                    Assert.Equal(f.DataGridResultatsAnnuels.Rows(0).Cells(i).Value, r.DataGridResultatsAnnuels.Rows(0).Cells(i).Value)
                Next
                ' A non-empty annual cell shows that the equal grids really hold results.
                Assert.NotEqual("", f.DataGridResultatsAnnuels.Rows(0).Cells(0).Value)
                Assert.Equal(12, r.ChartCapteur.Series(0).Points.Count)
                Assert.Equal(4, r.ChartEco.Series(0).Points.Count)
                Assert.Equal(f.LabelCO2evite.Text, r.LabelCO2evite.Text)
                Assert.Equal(f.ECO_InvestHorsAide.Text, r.ECO_InvestHorsAide.Text)
                Assert.Equal(f.ECO_LCOE.Text, r.ECO_LCOE.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RapportComplementaireOuvreRempliEtEcritSonImage()
        Dim f = Calculee()
        SauveeSous(f)
        Dim r As AffichageResultats2 = Nothing
        Sur(Sub()
                OcaSim.My.MyProject.Forms.m_AffichageResultats2 = Nothing
                r = OcaSim.My.MyProject.Forms.AffichageResultats2
            End Sub)
        Dim Fermee As Boolean
        Dim m = Ouvre(r, f.AffichageRapport2, Fermee)
        Dim Image = Path.Combine(Environment.CurrentDirectory, "Etudes", "EtudeR_Rapport2.wmf")
        Assert.Equal({"Nom de fichier : " & f.Directory_Etudes & "EtudeR_Rapport2.wmf"}, m)
        Assert.True(New FileInfo(Image).Length > 0)
        Assert.True(Fermee)
        ' Res is read on the test thread and then used by the assertions that run on the interface
        ' thread.
        Dim Res = f.Resultat
        Sur(Sub()
                Assert.Equal("EtudeR", r.NomProjet.Text)
                ' Le mois est la différence de deux cumuls arrondis ; l'année est le cumul de décembre.
                For Each c In {(0, Res.Irr), (1, Res.Energie_Capteur), (4, Res.Energie_Appoint), (7, Res.Energie_Besoin)}
                    ' Columns 0, 1, 4 and 7 hold irradiation, collector energy, backup energy and
                    ' demand energy. For example, cumulative totals of 100.4 and 250.6 round to
                    ' 100 and 251, so the second month shows "151".
                    Assert.Equal(CStr(Math.Abs(Math.Round(c.Item2(0)))), r.DataGridResultatsMensuels.Rows(0).Cells(c.Item1).Value)
                    For j = 1 To 11
                        Assert.Equal(CStr(Math.Abs(Math.Round(c.Item2(j)) - Math.Round(c.Item2(j - 1)))), r.DataGridResultatsMensuels.Rows(j).Cells(c.Item1).Value)
                    Next
                    Assert.Equal(CStr(Math.Abs(Math.Round(c.Item2(11)))), r.DataGridResultatsAnnuels.Rows(0).Cells(c.Item1).Value)
                Next
                ' A non-zero annual irradiation shows that the compared totals are not all zero.
                Assert.NotEqual("0", r.DataGridResultatsAnnuels.Rows(0).Cells(0).Value)
                ' This is the December cumulative useful solar energy as a percentage of the
                ' energy supplied. For example, 1200 / 3000 * 100 gives "40".
                Assert.Equal(CStr(Math.Round(Res.Energie_solaire_Utile(11) / Res.Energie_Fournie(11) * 100)), r.DataGridResultatsAnnuels2.Rows(0).Cells(4).Value)
                ' The same percentage must match column 5 of the main form's annual grid.
                Assert.Equal(f.DataGridResultatsAnnuels.Rows(0).Cells(5).Value, r.DataGridResultatsAnnuels2.Rows(0).Cells(4).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub LesRapportsSontRefusesSansEtudeSauvegardee()
        Dim f = Calculee()
        Dim Refus = "Enregistrer au préalable l'étude"
        ' Calculee runs the calculation without saving, so each button shows only the refusal
        ' message. That box is closed with the default OK answer.
        Assert.Equal({Refus}, Sur(Sub() f.AffichageRapport.PerformClick()))
        Assert.Equal({Refus}, Sur(Sub() f.AffichageRapport2.PerformClick()))
    End Sub

End Class
