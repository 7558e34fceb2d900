' Copies the values held in the Project object into the controls of the main form's tabs, one
' section after another: general information, climate data, back-up energy choices, solar plant
' layout, heat network, collector, solar loop, tank, wood and gas back-ups, and economics.
' UpDate_Onglet does all of this between raising and clearing the UpDate_Onglet_Info flag, so any
' handler that reads the flag during the fill sees it set. Most numbers go through CStr, and a few
' through Format. The collector section also writes into Project: it reloads the collector
' coefficients from the Capteurs table before showing them. The climate section chooses between a
' library station and a file by the value of IdStation.
Option Explicit On

Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Fonctions privées Principal"

    ''' <summary>
    ''' Needs Project and all its sub-objects to be loaded first, and Capteurs must hold an entry at
    ''' Project.Collector.IdCollector. Each combo index that is assigned must lie within that
    ''' combo's items, because WinForms throws ArgumentOutOfRangeException for an index outside the
    ''' list.
    ''' </summary>
    Private Sub UpDate_Onglet()

        ' Raised before the first control is touched, because setting Text, Checked, SelectedIndex
        ' or Value on a WinForms control raises that control's change event.
        UpDate_Onglet_Info = True

        'Onglet 'Informations'
        NomProjet.Text = Project.InfoGen.Nom
        Adresse1.Text = Project.InfoGen.Adresse1
        Adresse2.Text = Project.InfoGen.Adresse2
        Ville.Text = Project.InfoGen.Ville
        MaitreOuvrage.Text = Project.InfoGen.MaitreOuvrage
        EtudeRealiseePar.Text = Project.InfoGen.EtudeRealiseePar
        ' The control's Value is set straight from the stored project date.
        DateTime.Value = Project.InfoGen.DateProjet

        'Onglet 'données climatiques'
        If Project.Meteo.IdStation < 1000 Then
            ' An IdStation below 1000 is used directly as the station combo index, so 12 selects
            ' item 12. Any value of 1000 or more means the climate data come from a file instead.
            RadioButton_DonneesClimatiques_Biblio.Checked = True
            StationMeteo.SelectedIndex = Project.Meteo.IdStation
            StationMeteo.Visible = True
            GroupBox_DonneesClimatiques_Fichier.Visible = False
        Else
            RadioButton_DonneesClimatiques_Fichier.Checked = True
            ' Index 0 leaves the hidden station combo with a valid selection in file mode.
            StationMeteo.SelectedIndex = 0
            Label_NomFichierClimatique.Text = Project.Meteo.fichier
            ' The label and FileNameMeteo both receive the same path before
            ' VerificationFichierMeteo runs.
            FileNameMeteo = Project.Meteo.fichier
            StationMeteo.Visible = False
            GroupBox_DonneesClimatiques_Fichier.Visible = True
            VerificationFichierMeteo()
        End If

        'Onglet 'building'
        ComboEnergieAppoint1.SelectedIndex = Project.Appoint_bois.Idappoint
        ' Both back-up combos are positioned by the Idappoint of their own back-up object, wood
        ' for the first and gas for the second.
        ComboEnergieAppoint2.SelectedIndex = Project.Appoint_gaz.Idappoint

        'Onglet 'Solar Plant' - 'Historique'
        RadioCentralise.Checked = Project.SolarPlant.Centralise
        ' Each pair of radio buttons is copied from two separate booleans. When a radio button is
        ' checked, WinForms unchecks the other buttons in the same container, so if both flags of
        ' a pair were True, the later assignment decides what is shown.
        RadioDecentralise.Checked = Project.SolarPlant.Decentralise
        RadioAvec.Checked = Project.SolarPlant.Avec
        RadioSans.Checked = Project.SolarPlant.Sans
        RadioRetourRetour.Checked = Project.SolarPlant.RetourRetour
        RadioRetourDepart.Checked = Project.SolarPlant.RetourDepart

        'Onglet 'Solar Plant' - 'Réseau de chaleur'
        ReseauMeteoSite.Text = Project.Reseau.Site

        ' The start and end day and month of the network period are shown as plain text.
        ReseauDebJ.Text = Project.Reseau.DebJ
        ReseauFinJ.Text = Project.Reseau.FinJ
        ReseauDebM.Text = Project.Reseau.DebM
        ReseauFinM.Text = Project.Reseau.FinM

        ' Every supply-temperature field, fixed and outdoor-dependent, is filled whatever
        ' ChoixTdep holds. Switching the choice afterwards therefore shows the values already
        ' stored.
        ReseauChoixTdep.Text = Project.Reseau.ChoixTdep
        ReseauTdepFixeC.Text = CStr(Project.Reseau.TdepFixeC)
        ReseauTdepFixe.Text = CStr(Project.Reseau.TdepFixe)
        ReseauTdepextVar1C.Text = CStr(Project.Reseau.TdepextVar1C)
        ReseauTdepextVar2C.Text = CStr(Project.Reseau.TdepextVar2C)

        ReseauTdepVar1C.Text = CStr(Project.Reseau.TdepVar1C)
        ReseauTdepVar2C.Text = CStr(Project.Reseau.TdepVar2C)

        ReseauTdepextVar1.Text = CStr(Project.Reseau.TdepextVar1)
        ReseauTdepextVar2.Text = CStr(Project.Reseau.TdepextVar2)

        ReseauTdepVar1.Text = CStr(Project.Reseau.TdepVar1)
        ReseauTdepVar2.Text = CStr(Project.Reseau.TdepVar2)

        ' The return side follows the same rule: every flow and temperature field is filled
        ' regardless of ChoixTret.
        ReseauChoixTret.Text = Project.Reseau.ChoixTret
        ReseauQretFixeC.Text = CStr(Project.Reseau.QretFixeC)
        ReseauQretFixe.Text = CStr(Project.Reseau.QretFixe)
        ReseauTretFixeC.Text = CStr(Project.Reseau.TretFixeC)
        ReseauTretFixe.Text = CStr(Project.Reseau.TretFixe)
        ReseauQretVarFixe.Text = CStr(Project.Reseau.QretVarFixe)
        ReseauTretextVar1C.Text = CStr(Project.Reseau.TretextVar1C)
        ReseauTretextVar2C.Text = CStr(Project.Reseau.TretextVar2C)
        ReseauTretextVar3C.Text = CStr(Project.Reseau.TretextVar3C)

        ReseauTretVar1C.Text = CStr(Project.Reseau.TretVar1C)
        ReseauTretVar2C.Text = CStr(Project.Reseau.TretVar2C)
        ReseauTretVar3C.Text = CStr(Project.Reseau.TretVar3C)

        ReseauTretextVar1.Text = CStr(Project.Reseau.TretextVar1)
        ReseauTretextVar2.Text = CStr(Project.Reseau.TretextVar2)
        ReseauTretextVar3.Text = CStr(Project.Reseau.TretextVar3)

        ReseauTretVar1.Text = CStr(Project.Reseau.TretVar1)
        ReseauTretVar2.Text = CStr(Project.Reseau.TretVar2)
        ReseauTretVar3.Text = CStr(Project.Reseau.TretVar3)

        ReseauQretVarVarC.Text = CStr(Project.Reseau.QretVarVarC)
        ReseauQretVarVar.Text = CStr(Project.Reseau.QretVarVar)
        ' Unlike the numeric fields around it, this choice is a string and is assigned without
        ' CStr.
        ReseauChoixEnergieProduite.Text = Project.Reseau.ReseauChoixEnergieProduite

        ' The rows below each hold twelve monthly values plus a total. Every total is shown
        ' exactly as stored and is not recomputed here, so GlobalTotal keeps its saved value even
        ' if the twelve monthly fields differ from it.
        Global1.Text = CStr(Project.Reseau.Global1)
        Global2.Text = CStr(Project.Reseau.Global2)
        Global3.Text = CStr(Project.Reseau.Global3)
        Global4.Text = CStr(Project.Reseau.Global4)
        Global5.Text = CStr(Project.Reseau.Global5)
        Global6.Text = CStr(Project.Reseau.Global6)
        Global7.Text = CStr(Project.Reseau.Global7)
        Global8.Text = CStr(Project.Reseau.Global8)
        Global9.Text = CStr(Project.Reseau.Global9)
        Global10.Text = CStr(Project.Reseau.Global10)
        Global11.Text = CStr(Project.Reseau.Global11)
        Global12.Text = CStr(Project.Reseau.Global12)
        GlobalTotal.Text = CStr(Project.Reseau.GlobalTotal)

        Chauffage1.Text = CStr(Project.Reseau.Chauffage1)
        Chauffage2.Text = CStr(Project.Reseau.Chauffage2)
        Chauffage3.Text = CStr(Project.Reseau.Chauffage3)
        Chauffage4.Text = CStr(Project.Reseau.Chauffage4)
        Chauffage5.Text = CStr(Project.Reseau.Chauffage5)
        Chauffage6.Text = CStr(Project.Reseau.Chauffage6)
        Chauffage7.Text = CStr(Project.Reseau.Chauffage7)
        Chauffage8.Text = CStr(Project.Reseau.Chauffage8)
        Chauffage9.Text = CStr(Project.Reseau.Chauffage9)
        Chauffage10.Text = CStr(Project.Reseau.Chauffage10)
        Chauffage11.Text = CStr(Project.Reseau.Chauffage11)
        Chauffage12.Text = CStr(Project.Reseau.Chauffage12)
        ChauffageTotal.Text = CStr(Project.Reseau.ChauffageTotal)

        ECS1.Text = CStr(Project.Reseau.ECS1)
        ECS2.Text = CStr(Project.Reseau.ECS2)
        ECS3.Text = CStr(Project.Reseau.ECS3)
        ECS4.Text = CStr(Project.Reseau.ECS4)
        ECS5.Text = CStr(Project.Reseau.ECS5)
        ECS6.Text = CStr(Project.Reseau.ECS6)
        ECS7.Text = CStr(Project.Reseau.ECS7)
        ECS8.Text = CStr(Project.Reseau.ECS8)
        ECS9.Text = CStr(Project.Reseau.ECS9)
        ECS10.Text = CStr(Project.Reseau.ECS10)
        ECS11.Text = CStr(Project.Reseau.ECS11)
        ECS12.Text = CStr(Project.Reseau.ECS12)
        ECSTotal.Text = CStr(Project.Reseau.ECSTotal)

        UsageFixe1.Text = CStr(Project.Reseau.UsageFixe1)
        UsageFixe2.Text = CStr(Project.Reseau.UsageFixe2)
        UsageFixe3.Text = CStr(Project.Reseau.UsageFixe3)
        UsageFixe4.Text = CStr(Project.Reseau.UsageFixe4)
        UsageFixe5.Text = CStr(Project.Reseau.UsageFixe5)
        UsageFixe6.Text = CStr(Project.Reseau.UsageFixe6)
        UsageFixe7.Text = CStr(Project.Reseau.UsageFixe7)
        UsageFixe8.Text = CStr(Project.Reseau.UsageFixe8)
        UsageFixe9.Text = CStr(Project.Reseau.UsageFixe9)
        UsageFixe10.Text = CStr(Project.Reseau.UsageFixe10)
        UsageFixe11.Text = CStr(Project.Reseau.UsageFixe11)
        UsageFixe12.Text = CStr(Project.Reseau.UsageFixe12)
        UsageFixeTotal.Text = CStr(Project.Reseau.UsageFixeTotal)

        Pertes1.Text = CStr(Project.Reseau.Pertes1)
        Pertes2.Text = CStr(Project.Reseau.Pertes2)
        Pertes3.Text = CStr(Project.Reseau.Pertes3)
        Pertes4.Text = CStr(Project.Reseau.Pertes4)
        Pertes5.Text = CStr(Project.Reseau.Pertes5)
        Pertes6.Text = CStr(Project.Reseau.Pertes6)
        Pertes7.Text = CStr(Project.Reseau.Pertes7)
        Pertes8.Text = CStr(Project.Reseau.Pertes8)
        Pertes9.Text = CStr(Project.Reseau.Pertes9)
        Pertes10.Text = CStr(Project.Reseau.Pertes10)
        Pertes11.Text = CStr(Project.Reseau.Pertes11)
        Pertes12.Text = CStr(Project.Reseau.Pertes12)
        PertesTotal.Text = CStr(Project.Reseau.PertesTotal)

        ' The Total row is filled in the same way as the other monthly rows, and TotalTotal is
        ' taken as stored.
        Total1.Text = CStr(Project.Reseau.Total1)
        Total2.Text = CStr(Project.Reseau.Total2)
        Total3.Text = CStr(Project.Reseau.Total3)
        Total4.Text = CStr(Project.Reseau.Total4)
        Total5.Text = CStr(Project.Reseau.Total5)
        Total6.Text = CStr(Project.Reseau.Total6)
        Total7.Text = CStr(Project.Reseau.Total7)
        Total8.Text = CStr(Project.Reseau.Total8)
        Total9.Text = CStr(Project.Reseau.Total9)
        Total10.Text = CStr(Project.Reseau.Total10)
        Total11.Text = CStr(Project.Reseau.Total11)
        Total12.Text = CStr(Project.Reseau.Total12)
        TotalTotal.Text = CStr(Project.Reseau.TotalTotal)

        ' Pertes, ECS and the twelve fixed-use global values are shown as stored in
        ' Project.Reseau.
        GlobalPertes.Text = CStr(Project.Reseau.GlobalPertes)
        GlobalTECS.Text = CStr(Project.Reseau.GlobalTECS)
        GlobalUsageFixe1.Text = CStr(Project.Reseau.GlobalUsageFixe1)
        GlobalUsageFixe2.Text = CStr(Project.Reseau.GlobalUsageFixe2)
        GlobalUsageFixe3.Text = CStr(Project.Reseau.GlobalUsageFixe3)
        GlobalUsageFixe4.Text = CStr(Project.Reseau.GlobalUsageFixe4)
        GlobalUsageFixe5.Text = CStr(Project.Reseau.GlobalUsageFixe5)
        GlobalUsageFixe6.Text = CStr(Project.Reseau.GlobalUsageFixe6)
        GlobalUsageFixe7.Text = CStr(Project.Reseau.GlobalUsageFixe7)
        GlobalUsageFixe8.Text = CStr(Project.Reseau.GlobalUsageFixe8)
        GlobalUsageFixe9.Text = CStr(Project.Reseau.GlobalUsageFixe9)
        GlobalUsageFixe10.Text = CStr(Project.Reseau.GlobalUsageFixe10)
        GlobalUsageFixe11.Text = CStr(Project.Reseau.GlobalUsageFixe11)
        GlobalUsageFixe12.Text = CStr(Project.Reseau.GlobalUsageFixe12)

        'Onglet 'Collecteur Solaire'
        ComboNomCapteur.SelectedIndex = Project.Collector.IdCollector

        ' This step and the next few overwrite the project's collector coefficients and entry area
        ' with the Capteurs entry at IdCollector. Any value that differs in the loaded project is
        ' replaced, and the combo above relies on the same index matching the same collector.
        Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
        Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
        Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
        Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree

        Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
        Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE

        ' The text boxes show the values just copied from Capteurs, not the ones that were
        ' originally loaded.
        Eta0.Text = CStr(Project.Collector.eta0_SE)
        a1.Text = CStr(Project.Collector.a1_SE)
        a2.Text = CStr(Project.Collector.a2_SE)

        SEntreeUnitaire.Text = CStr(Project.Collector.SEntree)
        ' The total area is worked out for display and never stored: a unit area of 2.5 with 40
        ' collectors shows 100.
        SEntreeTotale.Text = CStr(Project.Collector.SEntree * Project.Collector.Nombre)

        NombreCapteur.Text = CStr(Project.Collector.Nombre)
        Slope.Text = CStr(Project.Collector.Slope)
        Azimuth.Text = CStr(Project.Collector.Azim)

        'Onglet 'Boucle solaire'
        DiametreTuyaux.Text = Format(Project.Solar_loop.Dtuyaux, "#.#")
        LongueurTuyaux.Text = CStr(Project.Solar_loop.Ltuyaux)
        ' The pipe diameter and the insulation thickness go through Format "#.#", which keeps at
        ' most one decimal, so 2.54 shows as 2.5. The pipe length uses CStr and keeps its full
        ' precision.
        EpaisseurIsolant.Text = Format(Project.Solar_loop.Eisolant, "#.#")
        ' The insulation name is put into the combo's Text directly, not looked up by index.
        ComboIsolantTuyau.Text = Project.Solar_loop.NomIsolant


        'Onglet 'Reservoir'
        VolumeBallon.Text = CStr(Project.Tank.Vbal)
        ' The tank volume, height and insulation thickness are shown with CStr, at full precision.
        HauteurBallon.Text = CStr(Project.Tank.Hbal)
        EpaisseurIsolantBallon.Text = CStr(Project.Tank.EisolantBal)
        ComboIsolantBallon.Text = Project.Tank.NomIsolant


        'Onglet 'Appoint Bois'
        PuissanceMaxBois.Text = CStr(Project.Appoint_bois.Pmax)
        ' The maintenance settings and the day and month bounds of the wood back-up are assigned
        ' as text.
        ComboMaintenanceAnnuelleBois.Text = Project.Appoint_bois.MaintAn
        ComboMaintenanceReguliereBois.Text = Project.Appoint_bois.MaintReg
        DebutMaintenanceBoisJour.Text = Project.Appoint_bois.DebJ
        FinMaintenanceBoisJour.Text = Project.Appoint_bois.FinJ
        DebutMaintenanceBoisMois.Text = Project.Appoint_bois.DebM
        FinMaintenanceBoisMois.Text = Project.Appoint_bois.FinM
        ' The efficiency of the wood back-up is shown in Efficiency1, and the efficiency of the
        ' gas back-up is shown in Efficiency2 further down.
        Efficiency1.Text = CStr(Project.Appoint_bois.Eff)

        'Onglet 'Appoint gaz'
        PuissanceMaxGaz.Text = CStr(Project.Appoint_gaz.Pmax)
        ' The gas back-up fields mirror the wood ones field for field.
        ComboMaintenanceAnnuelleGaz.Text = Project.Appoint_gaz.MaintAn
        ComboMaintenanceReguliereGaz.Text = Project.Appoint_gaz.MaintReg
        DebutMaintenanceGazJour.Text = Project.Appoint_gaz.DebJ
        FinMaintenanceGazJour.Text = Project.Appoint_gaz.FinJ
        DebutMaintenanceGazMois.Text = Project.Appoint_gaz.DebM
        FinMaintenanceGazMois.Text = Project.Appoint_gaz.FinM
        Efficiency2.Text = CStr(Project.Appoint_gaz.Eff)

        'Onglet 'economics'
        ECO_CoutSolaireUnitaire.Text = CStr(Project.DonneesEco.CoutCentraleSolaireUnitaire)
        ' Every economic input is shown with CStr, so it appears in the current culture's number
        ' format.
        ECO_CoutStockageUnitaire.Text = CStr(Project.DonneesEco.CoutStockageUnitaire)
        ECO_ConsoElec.Text = CStr(Project.DonneesEco.ConsoElec)
        ECO_EntretienRenouv.Text = CStr(Project.DonneesEco.EntretienRenouv)
        ECO_LocTerrain.Text = CStr(Project.DonneesEco.LocTerrain)
        ECO_FraisGestionAssu.Text = CStr(Project.DonneesEco.FraisGestionAssu)
        ECO_TauxAideCentraleSolaire.Text = CStr(Project.DonneesEco.TauxAideCentraleSolaire)
        ECO_TauxAideStockage.Text = CStr(Project.DonneesEco.TauxAideStockage)
        ECO_FondPropre.Text = CStr(Project.DonneesEco.FondPropre)
        ECO_TauxEmprunt.Text = CStr(Project.DonneesEco.TauxEmprunt)
        ECO_DureeAnalyseEco.Text = CStr(Project.DonneesEco.DureeAnalyseEco)
        ECO_PrixElec.Text = CStr(Project.DonneesEco.PrixElec)
        ECO_PrixEnergie1.Text = CStr(Project.DonneesEco.PrixEnergie1)
        ECO_PrixEnergie2.Text = CStr(Project.DonneesEco.PrixEnergie2)
        ECO_TauxActualisation.Text = CStr(Project.DonneesEco.TauxActualisation)
        ECO_AugmPrixElec.Text = CStr(Project.DonneesEco.AugmPrixElec)
        ECO_AugmPrixEnergie1.Text = CStr(Project.DonneesEco.AugmPrixEnergie1)
        ECO_AugmPrixEnergie2.Text = CStr(Project.DonneesEco.AugmPrixEnergie2)
        ECO_AugmPrixMO.Text = CStr(Project.DonneesEco.AugmPrixMO)

        ' The flag is cleared only when every assignment above has succeeded. There is no
        ' Try/Finally, so an exception raised earlier, such as an out-of-range SelectedIndex,
        ' leaves it set to True.
        UpDate_Onglet_Info = False

    End Sub

#End Region

End Class
