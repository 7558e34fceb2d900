' Computes the economic results of the solar project and handles the input events of the economic
' and project tabs. Calculs_Economiques works from Project.DonneesEco, the collector area, the
' tank volume and Resultat.Energie_solaire_Utile(11). It discounts yearly energy, loan payments
' and operating costs over DureeAnalyseEco years, writes the cost per unit of energy and the
' subsidy figures into Resultat, then shows them in the ECO_ labels. The change handlers copy
' catalogue values (Appoints, Capteurs, Isolants) into Project only while UpDate_Onglet_Info is
' False, and several of them redraw the investment chart through Update_Chart_Eco.
' Validating/Validated pairs check value ranges through Utilitaires and set or clear the
' ErrorProvider message.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel


Partial Public Class Principal
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Year 0 is counted at face value and year i is divided by (1 + TauxActualisation/100)^i, so the
  ''' duration DureeAnalyseEco sets both the loan term and the number of years summed.
  ''' </summary>
  Private Sub Calculs_Economiques()
    'Calculs économiques
    Dim i As Integer
    ' The year arrays have indices 0 to 100, so the yearly loop stays inside them only while
    ' DureeAnalyseEco is at most 101.
    Dim Annuite(100) As Single
    Dim Valeur_Actualisee_Energie(100) As Single
    Dim Cout_Fonct_Annuel(100) As Single
    Dim Cout_Elec_Annuel(100) As Single
    Dim Cout_Maint_Annuel(100) As Single
    Dim Cout_Achat_Terrain(100) As Single
    Dim Cout_Assuran_Gest_Annuel(100) As Single
    Dim Cout_Tot_Annuel(100) As Single
    Dim Investissement_Centrale As Single, Investissement_Stockage As Single
    Dim Total_Investissement As Single, Total_Aide As Single, Investissement_avec_Aide As Single, Remboursement_Annuel As Single, Capital_Emprunte As Single
    Dim Annuite_Constante As Single

    Dim Total_Energie_Utile As Single
    Dim Total_Annuite As Single
    Dim Total_Cout_Elec_Annuel As Single
    Dim Total_Cout_Fonct_Annuel As Single
    Dim Total_Cout_Maint_Annuel As Single
    Dim Total_Cout_Achat_Terrain As Single
    Dim Total_Cout_Assuran_Gest_Annuel As Single
    Dim Total_Cout_Tot_Annuel As Single

    Investissement_Centrale = 0
    Investissement_Stockage = 0
    Total_Investissement = 0
    Total_Aide = 0
    Investissement_avec_Aide = 0
    Capital_Emprunte = 0
    Remboursement_Annuel = 0
    Annuite_Constante = 0

    ' Every slot is reset, but only slots 0 to DureeAnalyseEco-1 are filled and summed below.
    For i = 0 To 100

      Annuite(i) = 0
      Valeur_Actualisee_Energie(i) = 0
      Cout_Fonct_Annuel(i) = 0
      Cout_Elec_Annuel(i) = 0
      Cout_Maint_Annuel(i) = 0
      Cout_Tot_Annuel(i) = 0
      Cout_Achat_Terrain(i) = 0
      Cout_Assuran_Gest_Annuel(i) = 0

    Next

    Total_Energie_Utile = 0
    Total_Annuite = 0
    Total_Cout_Elec_Annuel = 0
    Total_Cout_Fonct_Annuel = 0
    Total_Cout_Maint_Annuel = 0
    Total_Cout_Tot_Annuel = 0
    Total_Cout_Achat_Terrain = 0
    Total_Cout_Assuran_Gest_Annuel = 0


    ' The plant cost is the unit cost times the total entry area SEntree × Nombre, which is the
    ' same product shown in SEntreeTotale. For example, 500 per m² with 40 collectors of 2.5 m²
    ' gives 500 × 100 = 50000.
    Investissement_Centrale = Project.DonneesEco.CoutCentraleSolaireUnitaire * Project.Collector.SEntree * Project.Collector.Nombre
    Investissement_Stockage = Project.DonneesEco.CoutStockageUnitaire * Project.Tank.Vbal
    Total_Investissement = Investissement_Centrale + Investissement_Stockage
    ' Each subsidy rate is a percentage applied to its own part of the cost. For example, 30% of
    ' 50000 plus 50% of 20000 gives 15000 + 10000 = 25000.
    Total_Aide = Investissement_Centrale * Project.DonneesEco.TauxAideCentraleSolaire / 100 + Investissement_Stockage * Project.DonneesEco.TauxAideStockage / 100
    Investissement_avec_Aide = Total_Investissement - Total_Aide
    ' Equity is taken off after the subsidies and is not clamped. A FondPropre larger than the net
    ' investment gives a negative borrowed capital, and so negative yearly payments.
    Capital_Emprunte = Investissement_avec_Aide - Project.DonneesEco.FondPropre
    ' Constant loan payment P·r/(1-(1+r)^-n), with r = TauxEmprunt/100 and n = DureeAnalyseEco.
    ' For P = 100000, r = 0.05 and n = 20: (1.05)^-20 ≈ 0.377, so the payment is 5000/0.623 ≈ 8024
    ' per year. A zero rate uses the limit of this formula, the straight repayment P/n.
    If Project.DonneesEco.TauxEmprunt = 0 Then
      Remboursement_Annuel = Capital_Emprunte / Project.DonneesEco.DureeAnalyseEco
    Else
      Remboursement_Annuel = Capital_Emprunte * Project.DonneesEco.TauxEmprunt / 100 / (1 - ((1 + (Project.DonneesEco.TauxEmprunt / 100)) ^ (-Project.DonneesEco.DureeAnalyseEco)))
    End If


    'Calculs pour la première année.
    Valeur_Actualisee_Energie(0) = (Resultat.Energie_solaire_Utile(11) * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (0)))
    ' The exponent 0 gives a factor of 1, so the first year's energy and loan payment are not
    ' discounted. The same Energie_solaire_Utile(11) value is used as the energy of every year.
    Annuite(0) = Remboursement_Annuel * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (0))

    ' Electricity use is entered as a percentage of the useful solar energy, then priced at
    ' PrixElec. For example, 1000 × 2/100 × 0.15 = 3.
    Cout_Elec_Annuel(0) = Resultat.Energie_solaire_Utile(11) * Project.DonneesEco.ConsoElec / 100 * Project.DonneesEco.PrixElec
    ' Maintenance, and insurance and management below, are percentages of the investment before
    ' subsidies, not of Investissement_avec_Aide.
    Cout_Maint_Annuel(0) = Total_Investissement * Project.DonneesEco.EntretienRenouv / 100
    Cout_Achat_Terrain(0) = Project.DonneesEco.LocTerrain
    Cout_Assuran_Gest_Annuel(0) = Total_Investissement * Project.DonneesEco.FraisGestionAssu / 100
    Cout_Fonct_Annuel(0) = Cout_Elec_Annuel(0) + Cout_Maint_Annuel(0) + Cout_Achat_Terrain(0) + Cout_Assuran_Gest_Annuel(0)
    Cout_Tot_Annuel(0) = (Cout_Fonct_Annuel(0) * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (0)))

    ' The totals are seeded with year 0, so the loop only has to add years 1 onward.
    Total_Energie_Utile = Valeur_Actualisee_Energie(0)
    Total_Annuite = Annuite(0)
    Total_Cout_Elec_Annuel = Cout_Elec_Annuel(0)
    Total_Cout_Maint_Annuel = Cout_Maint_Annuel(0)
    Total_Cout_Achat_Terrain = Cout_Achat_Terrain(0)
    Total_Cout_Assuran_Gest_Annuel = Cout_Assuran_Gest_Annuel(0)
    Total_Cout_Fonct_Annuel = Cout_Fonct_Annuel(0)
    Total_Cout_Tot_Annuel = Cout_Tot_Annuel(0)

    'Calculs pour les années suivantes.
    For i = 1 To CInt(Project.DonneesEco.DureeAnalyseEco - 1)

      ' The discount factor shrinks each year. For example, at 4% for i = 10 it is 1.04^-10 ≈
      ' 0.676.
      Valeur_Actualisee_Energie(i) = (Resultat.Energie_solaire_Utile(11) * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (-i)))
      Annuite(i) = Remboursement_Annuel * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (-i))


      ' Each cost line grows by compounding from the year before. Electricity grows at
      ' AugmPrixElec and the other three lines at AugmPrixMO. For example, 3000 at 2% gives 3060
      ' in year 1 and 3121.2 in year 2.
      Cout_Elec_Annuel(i) = Cout_Elec_Annuel(i - 1) * (1 + (Project.DonneesEco.AugmPrixElec / 100))
      Cout_Maint_Annuel(i) = Cout_Maint_Annuel(i - 1) * (1 + (Project.DonneesEco.AugmPrixMO / 100))
      Cout_Achat_Terrain(i) = Cout_Achat_Terrain(i - 1) * (1 + (Project.DonneesEco.AugmPrixMO / 100))
      Cout_Assuran_Gest_Annuel(i) = Cout_Assuran_Gest_Annuel(i - 1) * (1 + (Project.DonneesEco.AugmPrixMO / 100))
      Cout_Fonct_Annuel(i) = Cout_Elec_Annuel(i) + Cout_Maint_Annuel(i) + Cout_Achat_Terrain(i) + Cout_Assuran_Gest_Annuel(i)
      ' Only the summed operating cost is discounted. The per-line totals accumulated below are
      ' plain nominal sums.
      Cout_Tot_Annuel(i) = (Cout_Fonct_Annuel(i) * ((1 + (Project.DonneesEco.TauxActualisation / 100)) ^ (-i)))


      Total_Energie_Utile = Total_Energie_Utile + Valeur_Actualisee_Energie(i)
      Total_Annuite = Total_Annuite + Annuite(i)
      Total_Cout_Tot_Annuel = Total_Cout_Tot_Annuel + Cout_Tot_Annuel(i)
      Total_Cout_Elec_Annuel = Total_Cout_Elec_Annuel + Cout_Elec_Annuel(i)
      Total_Cout_Maint_Annuel = Total_Cout_Maint_Annuel + Cout_Maint_Annuel(i)
      Total_Cout_Achat_Terrain = Total_Cout_Achat_Terrain + Cout_Achat_Terrain(i)
      Total_Cout_Assuran_Gest_Annuel = Total_Cout_Assuran_Gest_Annuel + Cout_Assuran_Gest_Annuel(i)
      Total_Cout_Fonct_Annuel = Total_Cout_Fonct_Annuel + Cout_Fonct_Annuel(i)

    Next

    ' This is the numerator of the cost per unit of energy. Equity is counted in full as paid at
    ' the start, while the loan payments and operating costs are the discounted sums.
    Annuite_Constante = Project.DonneesEco.FondPropre + Total_Annuite + Total_Cout_Tot_Annuel

    'Mise à jour dans l'objet Resultat
    Resultat.InvestHorsAide = Total_Investissement
    Resultat.InvestHorsAideParM2 = Total_Investissement / (Project.Collector.SEntree * Project.Collector.Nombre)
    Resultat.AideTotale = Total_Aide
    Resultat.InvestAvecAide = Investissement_avec_Aide
    ' Discounted costs are divided by discounted energy. If the useful energy is 0, Single
    ' division gives Infinity or NaN here rather than raising an error.
    Resultat.LCOE = Annuite_Constante / Total_Energie_Utile
    ' The subsidy is spread evenly over the energy of every analysed year, without discounting.
    ' For example, 25000 / 500 / 20 = 2.5.
    Resultat.AideParMWh = Total_Aide / Resultat.Energie_solaire_Utile(11) / Project.DonneesEco.DureeAnalyseEco
    Resultat.AideParTEP = Resultat.AideParMWh * 11.63

    'Affichage des résultats
    ECO_InvestHorsAide.Text = Format(Resultat.InvestHorsAide / 1000, "#")
    ECO_InvestHorsAideParm2.Text = Format(Resultat.InvestHorsAideParM2, "#")
    ECO_AideTotale.Text = Format(Resultat.AideTotale / 1000, "#")
    ECO_InvestAvecAide.Text = Format(Resultat.InvestAvecAide / 1000, "#")
    ECO_LCOE.Text = Format(Resultat.LCOE, "#")
    ECO_AideParTEP.Text = Format(Resultat.AideParTEP, "#")
  End Sub

  ''' <summary>
  ''' Change_Projet runs before any point is computed, so the Project values read below are those
  ''' present after it returns. The points are added in a fixed order 0 to 3, and the label
  ''' assignments below rely on that order. Points 0 and 2 split the plant investment into its net
  ''' and subsidised parts, and points 1 and 3 do the same for storage.
  ''' </summary>
  Private Sub Update_Chart_Eco(ByVal sender As Object, ByVal e As System.EventArgs)

    ChartEco.Series(0).Points.Clear()
    Change_Projet(sender, e)

    ' For example, a plant cost of 50000 at a 30% subsidy gives 35000 here and 15000 in point 2.
    ChartEco.Series(0).Points.AddY(Project.DonneesEco.CoutCentraleSolaireUnitaire * Project.Collector.SEntree * Project.Collector.Nombre * (1 - (Project.DonneesEco.TauxAideCentraleSolaire / 100)))
    ChartEco.Series(0).Points.AddY(Project.DonneesEco.CoutStockageUnitaire * Project.Tank.Vbal * (1 - (Project.DonneesEco.TauxAideStockage / 100)))
    ChartEco.Series(0).Points.AddY(Project.DonneesEco.CoutCentraleSolaireUnitaire * Project.Collector.SEntree * Project.Collector.Nombre * Project.DonneesEco.TauxAideCentraleSolaire / 100)
    ChartEco.Series(0).Points.AddY(Project.DonneesEco.CoutStockageUnitaire * Project.Tank.Vbal * Project.DonneesEco.TauxAideStockage / 100)

    ChartEco.Series(0).Points(0).Label = "Investissement centrale solaire"
    ChartEco.Series(0).Points(1).Label = "Investissement stockage"
    ChartEco.Series(0).Points(2).Label = "Subvention centrale solaire"
    ChartEco.Series(0).Points(3).Label = "Subvention stockage"

  End Sub

  ''' <summary>
  ''' This handler and the next three redraw the chart on every text change, including each
  ''' keystroke.
  ''' </summary>
  Private Sub ECO_CoutSolaireUnitaire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ECO_CoutSolaireUnitaire.TextChanged

    Update_Chart_Eco(sender, e)

  End Sub

  Private Sub ECO_CoutStockageUnitaire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ECO_CoutStockageUnitaire.TextChanged

    Update_Chart_Eco(sender, e)

  End Sub

  Private Sub ECO_TauxAideCentraleSolaire_TextChanged(sender As System.Object, e As System.EventArgs) Handles ECO_TauxAideCentraleSolaire.TextChanged

    Update_Chart_Eco(sender, e)

  End Sub

  Private Sub ECO_TauxAideStockage_TextChanged(sender As System.Object, e As System.EventArgs) Handles ECO_TauxAideStockage.TextChanged

    Update_Chart_Eco(sender, e)

  End Sub

  Private Sub ComboEnergieAppoint1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboEnergieAppoint1.SelectedIndexChanged
    ' While UpDate_Onglet_Info is True, selection changes are not copied into Project. An index of
    ' -1 means nothing is selected, and it is skipped so that Appoints is never read at -1.
    If Not UpDate_Onglet_Info Then
      If ComboEnergieAppoint1.SelectedIndex >= 0 Then
        ' The combo position is used directly as the index into Appoints, so the list items must
        ' be in the same order as that array.
        Project.Appoint_bois.Idappoint = ComboEnergieAppoint1.SelectedIndex
        Project.Appoint_bois.CO2 = Appoints(Project.Appoint_bois.Idappoint).CO2
      End If
    End If
  End Sub

  Private Sub ComboEnergieAppoint2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboEnergieAppoint2.SelectedIndexChanged
    If Not UpDate_Onglet_Info Then
      If ComboEnergieAppoint2.SelectedIndex >= 0 Then
        Project.Appoint_gaz.Idappoint = ComboEnergieAppoint2.SelectedIndex
        Project.Appoint_gaz.CO2 = Appoints(Project.Appoint_gaz.Idappoint).CO2
      End If
    End If
  End Sub

  Private Sub ComboNomCapteur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboNomCapteur.SelectedIndexChanged
    If Not UpDate_Onglet_Info Then
      If ComboNomCapteur.SelectedIndex >= 0 Then
        ' The collector's catalogue parameters are copied from the Capteurs entry at the same
        ' position as the selected item. The total area is then recomputed with the current
        ' Nombre, and ChangeEtude is set.
        Project.Collector.IdCollector = ComboNomCapteur.SelectedIndex
        Project.Collector.Nom = ComboNomCapteur.Items(ComboNomCapteur.SelectedIndex)
        Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
        Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
        Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
        Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
        Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
        Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE
        Eta0.Text = Project.Collector.eta0_SE
        a1.Text = Project.Collector.a1_SE
        a2.Text = Project.Collector.a2_SE
        SEntreeUnitaire.Text = Project.Collector.SEntree
        SEntreeTotale.Text = Project.Collector.SEntree * Project.Collector.Nombre
        ChangeEtude = True
      End If
    End If
  End Sub

  Private Sub ComboIsolantTuyau_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboIsolantTuyau.SelectedIndexChanged
    If Not UpDate_Onglet_Info Then
      If ComboIsolantTuyau.SelectedIndex >= 0 Then
        ' The pipe insulation conductivity comes from the Isolants entry at the same position as
        ' the selected item. The tank handler below follows the same pattern.
        Project.Solar_loop.Idisolant = ComboIsolantTuyau.SelectedIndex
        Project.Solar_loop.NomIsolant = ComboIsolantTuyau.Text
        Project.Solar_loop.Kisolant = Isolants(Project.Solar_loop.Idisolant).HeatConductivity
      End If
    End If
  End Sub

  Private Sub ComboIsolantBallon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboIsolantBallon.SelectedIndexChanged
    If Not UpDate_Onglet_Info Then
      If ComboIsolantBallon.SelectedIndex >= 0 Then
        Project.Tank.Idisolant = ComboIsolantBallon.SelectedIndex
        Project.Tank.NomIsolant = ComboIsolantBallon.Text
        Project.Tank.KisolantBal = Isolants(Project.Tank.Idisolant).HeatConductivity
      End If
    End If
  End Sub

  Private Sub NombreCapteur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreCapteur.TextChanged


    ' TryParse accepts any number, including decimals, and Nombre is then assigned from the text
    ' itself rather than from N. The integer range 1 to 1000 is only enforced when
    ' NombreCapteur_Validating runs as the field loses focus. For non-numeric text, Nombre keeps
    ' its old value, the total area shows 0, and the chart is not redrawn.
    If Not UpDate_Onglet_Info Then
      Dim N As Double
      'On vérifie que la chaine de caractère NombreCapteur.Text est une valeur numérique
      If (Double.TryParse(NombreCapteur.Text, N)) Then
        Project.Collector.Nombre = NombreCapteur.Text
        'Calcul de la surface d'entree des capteurs.
        SEntreeTotale.Text = CStr(Project.Collector.SEntree * Project.Collector.Nombre)
        ChangeEtude = True
        Update_Chart_Eco(sender, e)
      Else
        SEntreeTotale.Text = 0
        ChangeEtude = True
      End If
    End If
  End Sub

  Private Sub VolumeBallon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeBallon.TextChanged

    Update_Chart_Eco(sender, e)

  End Sub


  ''' <summary>
  ''' The option is undone right after the warning. Checking RadioAvec unchecks this button, and
  ''' RadioAvec's handler shows GroupBox4 again.
  ''' </summary>
  Private Sub RadioSans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSans.CheckedChanged
    If RadioSans.Checked Then
      GroupBox4.Visible = False
      MessageBox.Show("Ce type d'installation n'est pas implémenté !", "Alerte")
      RadioAvec.Checked = True
    End If
  End Sub

  Private Sub RadioAvec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAvec.CheckedChanged
    ' This runs on both check and uncheck, so GroupBox4 becomes visible whenever RadioAvec changes
    ' state.
    GroupBox4.Visible = True
  End Sub

  Private Sub RadioDecentralise_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioDecentralise.CheckedChanged
    ' As with RadioSans, the unimplemented choice is reverted by checking the other button in the
    ' pair. RadioRetourDepart below works the same way.
    If RadioDecentralise.Checked Then
      MessageBox.Show("Ce type d'installation n'est pas implémenté !", "Alerte")
      RadioCentralise.Checked = True
    End If
  End Sub

  Private Sub RadioRetourDepart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioRetourDepart.CheckedChanged
    If RadioRetourDepart.Checked Then
      MessageBox.Show("Ce type d'installation n'est pas implémenté !", "Alerte")
      RadioRetourRetour.Checked = True
    End If
  End Sub

  Private Sub ComboMaintenanceAnnuelleBois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboMaintenanceAnnuelleBois.SelectedIndexChanged
    ' Index 0, and no selection at all (-1), hide the maintenance date fields. Any later item
    ' shows them. The gas handler below works the same way.
    If ComboMaintenanceAnnuelleBois.SelectedIndex > 0 Then
      Label23.Visible = True
      Label35.Visible = True
      DebutMaintenanceBoisJour.Visible = True
      FinMaintenanceBoisJour.Visible = True
      DebutMaintenanceBoisMois.Visible = True
      FinMaintenanceBoisMois.Visible = True
    Else
      Label23.Visible = False
      Label35.Visible = False
      DebutMaintenanceBoisJour.Visible = False
      FinMaintenanceBoisJour.Visible = False
      DebutMaintenanceBoisMois.Visible = False
      FinMaintenanceBoisMois.Visible = False
    End If
  End Sub

  Private Sub ComboMaintenanceAnnuelleGaz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboMaintenanceAnnuelleGaz.SelectedIndexChanged
    If ComboMaintenanceAnnuelleGaz.SelectedIndex > 0 Then
      Label36.Visible = True
      Label37.Visible = True
      DebutMaintenanceGazJour.Visible = True
      FinMaintenanceGazJour.Visible = True
      DebutMaintenanceGazMois.Visible = True
      FinMaintenanceGazMois.Visible = True
    Else
      Label36.Visible = False
      Label37.Visible = False
      DebutMaintenanceGazJour.Visible = False
      FinMaintenanceGazJour.Visible = False
      DebutMaintenanceGazMois.Visible = False
      FinMaintenanceGazMois.Visible = False
    End If
  End Sub

  ''' <summary>
  ''' ValidationSaisie fills ErreurSaisie with the message when the text is outside 30 to 70.
  ''' Cancelling keeps the focus in the box, the text is selected for retyping, and the
  ''' ErrorProvider shows the message until the Validated handler clears it. sender is used
  ''' late-bound as a text box.
  ''' </summary>
  Private Sub Tcons_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 30, 70) Then
      e.Cancel = True
      sender.Select(0, sender.Text.Length)
      ErrorProvider.SetError(sender, ErreurSaisie)
    End If

  End Sub

  ''' <summary>
  ''' Validated is only raised after Validating succeeds, so the error mark is cleared only once the
  ''' value is accepted.
  ''' </summary>
  Private Sub Tcons_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    ErrorProvider.SetError(sender, "")
  End Sub

  Private Sub NbLogement_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    ' Only whole numbers from 0 to 20 are accepted.
    If Not Utilitaires.ValidationSaisieEntier(sender.Text, ErreurSaisie, 0, 20) Then
      e.Cancel = True
      sender.Select(0, sender.Text.Length)
      ErrorProvider.SetError(sender, ErreurSaisie)
    End If
  End Sub

  Private Sub NbLogement_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
    ErrorProvider.SetError(sender, "")
  End Sub

  Private Sub NombreCapteur_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NombreCapteur.Validating
    ' Only whole numbers from 1 to 1000 are accepted. This is stricter than the TextChanged
    ' handler, which takes any numeric text.
    If Not Utilitaires.ValidationSaisieEntier(sender.Text, ErreurSaisie, 1, 1000) Then
      e.Cancel = True
      sender.Select(0, sender.Text.Length)
      ErrorProvider.SetError(sender, ErreurSaisie)
    End If
  End Sub

  Private Sub NombreCapteur_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles NombreCapteur.Validated
    ErrorProvider.SetError(sender, "")
  End Sub

  Private Sub Slope_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Slope.Validating
    ' The slope must lie between 0 and 90.
    If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0, 90) Then
      e.Cancel = True
      sender.Select(0, sender.Text.Length)
      ErrorProvider.SetError(sender, ErreurSaisie)
    End If
  End Sub

  Private Sub Slope_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slope.Validated
    ErrorProvider.SetError(sender, "")
  End Sub

  Private Sub Azimuth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Azimuth.Validating
    ' The azimuth must lie between -180 and 180.
    If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, -180, 180) Then
      e.Cancel = True
      sender.Select(0, sender.Text.Length)
      ErrorProvider.SetError(sender, ErreurSaisie)
    End If
  End Sub

  Private Sub Azimuth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Azimuth.Validated
    ErrorProvider.SetError(sender, "")
  End Sub

  ''' <summary>
  ''' This runs when the start day changes. A day that does not exist in the selected month is reset
  ''' to "1": 29 to 31 in February, and 31 in April, June, September and November. The check depends
  ''' on the exact French month names in the combo text, and a change of month alone does not raise
  ''' it.
  ''' </summary>
  Private Sub DebutMaintenanceBoisJour_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebutMaintenanceBoisJour.SelectedIndexChanged

    If DebutMaintenanceBoisMois.Text = "Février" Then
      If DebutMaintenanceBoisJour.Text = "29" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
      If DebutMaintenanceBoisJour.Text = "30" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
      If DebutMaintenanceBoisJour.Text = "31" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
    ElseIf DebutMaintenanceBoisMois.Text = "Avril" Then
      If DebutMaintenanceBoisJour.Text = "31" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
    ElseIf DebutMaintenanceBoisMois.Text = "Juin" Then
      If DebutMaintenanceBoisJour.Text = "31" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
    ElseIf DebutMaintenanceBoisMois.Text = "Septembre" Then
      If DebutMaintenanceBoisJour.Text = "31" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
    ElseIf DebutMaintenanceBoisMois.Text = "Novembre" Then
      If DebutMaintenanceBoisJour.Text = "31" Then
        MessageBox.Show("Date incorrecte", "Alerte")
        DebutMaintenanceBoisJour.Text = "1"
      End If
    End If

    ' Days are compared by list position, so the day items must be in ascending order. A start day
    ' later than the end day within the same month is reset to "1", but only when maintenance is
    ' set to "Oui".
    If ComboMaintenanceAnnuelleBois.Text = "Oui" Then
      If DebutMaintenanceBoisMois.SelectedIndex = FinMaintenanceBoisMois.SelectedIndex Then
        If DebutMaintenanceBoisJour.SelectedIndex > FinMaintenanceBoisJour.SelectedIndex Then
          MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
          DebutMaintenanceBoisJour.Text = "1"
        End If
      End If
    End If



  End Sub

End Class
