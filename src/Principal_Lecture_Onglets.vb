' Reads the Principal form's tabs back into the Project object through one event handler. The
' handler copies general project text, the weather source, the plant layout flags, the heating
' network settings with their monthly tables and derived totals, the collector data looked up in
' Capteurs, the pipe, tank and boiler settings, and the economic inputs. From the boiler combos it
' also derives annual and regular maintenance timings in seconds, for the wood boiler first and
' then the gas boiler. Other code shares Project, Meteos, Capteurs, FichierMeteo_Latitude,
' FileNameMeteo, the Deb/Fin month fields, ChangeEtude and the UpDate_Onglet_Info guard with this
' handler. Code that writes into the wired controls should set UpDate_Onglet_Info to True first,
' so that half-filled controls are not copied back into Project.
Imports System.Math
Imports Outils = OcaSim.Utilitaires
Imports PP = Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    '=========================================================================
    Private Sub Change_Projet(sender As System.Object, e As System.EventArgs) _
    Handles Azimuth.TextChanged, Slope.TextChanged, NomProjet.TextChanged, Adresse1.TextChanged, Adresse2.TextChanged, _
    Ville.TextChanged, MaitreOuvrage.TextChanged, EtudeRealiseePar.TextChanged, DateTime.ValueChanged

        ' Copies every input of the form into Me.Project and marks the study as changed. Nothing
        ' happens while UpDate_Onglet_Info is True, and ChangeEtude is not set then either. The
        ' handler runs on every keystroke in the boxes wired here.
        Dim e1 As Exception
        ' e1 and e2 serve only as the catch variables for the slope and azimuth conversions, and
        ' their values are never read.
        Dim e2 As Exception

        'Paramètres généraux
        If UpDate_Onglet_Info = False Then
            ' Text values are copied as they stand. DateProjet takes the DateTimePicker's
            ' displayed Text, so its format follows the picker's format setting rather than a
            ' fixed pattern.
            Me.Project.InfoGen.Nom = Me.NomProjet.Text
            Me.Project.InfoGen.Adresse1 = Me.Adresse1.Text
            Me.Project.InfoGen.Adresse2 = Me.Adresse2.Text
            Me.Project.InfoGen.Ville = Me.Ville.Text
            Me.Project.InfoGen.MaitreOuvrage = Me.MaitreOuvrage.Text
            Me.Project.InfoGen.EtudeRealiseePar = Me.EtudeRealiseePar.Text
            Me.Project.InfoGen.DateProjet = Me.DateTime.Text

            'Données climatiques    
            If Me.RadioButton_DonneesClimatiques_Biblio.Checked = True Then
                ' The library branch stores SelectedIndex as IdStation and uses the same index for
                ' every field read from Meteos, so all stored values come from one station record.
                ' A station must be selected, and the index must be valid for Meteos.
                Me.Project.Meteo.IdStation = Me.StationMeteo.SelectedIndex
                Me.Project.Meteo.Station = Meteos(Me.StationMeteo.SelectedIndex).Station
                Me.Project.Meteo.Latitude = Meteos(Me.StationMeteo.SelectedIndex).Latitude
                Me.Project.Meteo.TEF_Av = Meteos(Me.StationMeteo.SelectedIndex).TEF_Av
                Me.Project.Meteo.dtampl = Meteos(Me.StationMeteo.SelectedIndex).dtampl
                Me.Project.Meteo.fichier = Meteos(Me.StationMeteo.SelectedIndex).fichier
                Me.Project.Meteo.BibliothequeMeteo = Meteos(Me.StationMeteo.SelectedIndex).BibliothequeMeteo
            End If
            ' This test is separate from the library one. If neither radio button is checked,
            ' every Meteo field keeps whatever value it held before.
            If Me.RadioButton_DonneesClimatiques_Fichier.Checked = True Then
                ' A file source is marked with IdStation 1000 instead of a list position. Station
                ' is left blank and TEF_Av and dtampl are zeroed. Latitude and the file path come
                ' from the form fields FichierMeteo_Latitude and FileNameMeteo, not from a text
                ' box.
                Me.Project.Meteo.IdStation = 1000
                Me.Project.Meteo.Station = ""
                Me.Project.Meteo.Latitude = FichierMeteo_Latitude
                Me.Project.Meteo.TEF_Av = 0
                Me.Project.Meteo.dtampl = 0
                Me.Project.Meteo.fichier = FileNameMeteo
                Me.Project.Meteo.BibliothequeMeteo = False
                ' VerificationFichierMeteo runs on every pass through this branch, after the file
                ' fields above have been written into Project.Meteo.
                VerificationFichierMeteo()
            End If

            'Installation solaire
            Me.Project.SolarPlant.Centralise = Me.RadioCentralise.Checked
            ' Each layout flag stores the Checked state of its own radio button. Pairs such as
            ' Centralise and Decentralise are kept as two separate Booleans rather than as a
            ' single choice.
            Me.Project.SolarPlant.Decentralise = Me.RadioDecentralise.Checked
            Me.Project.SolarPlant.Avec = Me.RadioAvec.Checked
            Me.Project.SolarPlant.Sans = Me.RadioSans.Checked
            Me.Project.SolarPlant.RetourRetour = Me.RadioRetourRetour.Checked
            Me.Project.SolarPlant.RetourDepart = Me.RadioRetourDepart.Checked

            'Fonctionnement en mode Réseau de chaleur
            Me.Project.Reseau.Site = Me.ReseauMeteoSite.Text

            ' The start and end day and month of the network period are taken from text and
            ' converted implicitly to whatever type Reseau declares for them. These boxes are read
            ' here but are not among the handled events.
            Me.Project.Reseau.DebJ = Me.ReseauDebJ.Text
            Me.Project.Reseau.FinJ = Me.ReseauFinJ.Text
            Me.Project.Reseau.DebM = Me.ReseauDebM.Text
            Me.Project.Reseau.FinM = Me.ReseauFinM.Text

            ' The choice text and all the departure setpoint fields are copied whatever the choice
            ' is, so fields with and without the C suffix are always stored side by side.
            Me.Project.Reseau.ChoixTdep = Me.ReseauChoixTdep.Text
            Me.Project.Reseau.TdepFixeC = Me.ReseauTdepFixeC.Text
            Me.Project.Reseau.TdepFixe = Me.ReseauTdepFixe.Text
            Me.Project.Reseau.TdepextVar1C = Me.ReseauTdepextVar1C.Text
            Me.Project.Reseau.TdepextVar2C = Me.ReseauTdepextVar2C.Text
            Me.Project.Reseau.TdepVar1C = Me.ReseauTdepVar1C.Text
            Me.Project.Reseau.TdepVar2C = Me.ReseauTdepVar2C.Text
            Me.Project.Reseau.TdepextVar1 = Me.ReseauTdepextVar1.Text
            Me.Project.Reseau.TdepextVar2 = Me.ReseauTdepextVar2.Text
            Me.Project.Reseau.TdepVar1 = Me.ReseauTdepVar1.Text
            Me.Project.Reseau.TdepVar2 = Me.ReseauTdepVar2.Text

            ' The return-side choice and all its fixed and variable parameters are likewise copied
            ' together, without any check against ReseauChoixTret.
            Me.Project.Reseau.ChoixTret = Me.ReseauChoixTret.Text
            Me.Project.Reseau.QretFixeC = Me.ReseauQretFixeC.Text
            Me.Project.Reseau.QretFixe = Me.ReseauQretFixe.Text
            Me.Project.Reseau.TretFixeC = Me.ReseauTretFixeC.Text
            Me.Project.Reseau.TretFixe = Me.ReseauTretFixe.Text
            Me.Project.Reseau.QretVarFixe = Me.ReseauQretVarFixe.Text
            Me.Project.Reseau.TretextVar1C = Me.ReseauTretextVar1C.Text
            Me.Project.Reseau.TretextVar2C = Me.ReseauTretextVar2C.Text
            Me.Project.Reseau.TretextVar3C = Me.ReseauTretextVar3C.Text
            Me.Project.Reseau.TretVar1C = Me.ReseauTretVar1C.Text
            Me.Project.Reseau.TretVar2C = Me.ReseauTretVar2C.Text
            Me.Project.Reseau.TretVar3C = Me.ReseauTretVar3C.Text
            Me.Project.Reseau.TretextVar1 = Me.ReseauTretextVar1.Text
            Me.Project.Reseau.TretextVar2 = Me.ReseauTretextVar2.Text
            Me.Project.Reseau.TretextVar3 = Me.ReseauTretextVar3.Text
            Me.Project.Reseau.TretVar1 = Me.ReseauTretVar1.Text
            Me.Project.Reseau.TretVar2 = Me.ReseauTretVar2.Text
            Me.Project.Reseau.TretVar3 = Me.ReseauTretVar3.Text
            Me.Project.Reseau.QretVarVarC = Me.ReseauQretVarVarC.Text
            Me.Project.Reseau.QretVarVar = Me.ReseauQretVarVar.Text
            Me.Project.Reseau.ReseauChoixEnergieProduite = Me.ReseauChoixEnergieProduite.Text

            ' Each monthly row has twelve values, index 1 to 12, each read from the box with the
            ' same name and number.
            Me.Project.Reseau.Global1 = Me.Global1.Text
            Me.Project.Reseau.Global2 = Me.Global2.Text
            Me.Project.Reseau.Global3 = Me.Global3.Text
            Me.Project.Reseau.Global4 = Me.Global4.Text
            Me.Project.Reseau.Global5 = Me.Global5.Text
            Me.Project.Reseau.Global6 = Me.Global6.Text
            Me.Project.Reseau.Global7 = Me.Global7.Text
            Me.Project.Reseau.Global8 = Me.Global8.Text
            Me.Project.Reseau.Global9 = Me.Global9.Text
            Me.Project.Reseau.Global10 = Me.Global10.Text
            Me.Project.Reseau.Global11 = Me.Global11.Text
            Me.Project.Reseau.Global12 = Me.Global12.Text
            ' The total is built from the values already stored in Project.Reseau, not from the
            ' text boxes, so it must come after the twelve assignments above. With a numeric
            ' property type, twelve months of 10 give 120.
            Me.Project.Reseau.GlobalTotal = Me.Project.Reseau.Global1 + Me.Project.Reseau.Global2 + Me.Project.Reseau.Global3 + Me.Project.Reseau.Global4 + Me.Project.Reseau.Global5 + Me.Project.Reseau.Global6 + Me.Project.Reseau.Global7 + Me.Project.Reseau.Global8 + Me.Project.Reseau.Global9 + Me.Project.Reseau.Global10 + Me.Project.Reseau.Global11 + Me.Project.Reseau.Global12

            Me.Project.Reseau.Chauffage1 = Me.Chauffage1.Text
            Me.Project.Reseau.Chauffage2 = Me.Chauffage2.Text
            Me.Project.Reseau.Chauffage3 = Me.Chauffage3.Text
            Me.Project.Reseau.Chauffage4 = Me.Chauffage4.Text
            Me.Project.Reseau.Chauffage5 = Me.Chauffage5.Text
            Me.Project.Reseau.Chauffage6 = Me.Chauffage6.Text
            Me.Project.Reseau.Chauffage7 = Me.Chauffage7.Text
            Me.Project.Reseau.Chauffage8 = Me.Chauffage8.Text
            Me.Project.Reseau.Chauffage9 = Me.Chauffage9.Text
            Me.Project.Reseau.Chauffage10 = Me.Chauffage10.Text
            Me.Project.Reseau.Chauffage11 = Me.Chauffage11.Text
            Me.Project.Reseau.Chauffage12 = Me.Chauffage12.Text
            ' The heating total follows the same pattern and must also come after its twelve
            ' monthly assignments.
            Me.Project.Reseau.ChauffageTotal = Me.Project.Reseau.Chauffage1 + Me.Project.Reseau.Chauffage2 + Me.Project.Reseau.Chauffage3 + Me.Project.Reseau.Chauffage4 + Me.Project.Reseau.Chauffage5 + Me.Project.Reseau.Chauffage6 + Me.Project.Reseau.Chauffage7 + Me.Project.Reseau.Chauffage8 + Me.Project.Reseau.Chauffage9 + Me.Project.Reseau.Chauffage10 + Me.Project.Reseau.Chauffage11 + Me.Project.Reseau.Chauffage12

            Me.Project.Reseau.ECS1 = Me.ECS1.Text
            Me.Project.Reseau.ECS2 = Me.ECS2.Text
            Me.Project.Reseau.ECS3 = Me.ECS3.Text
            Me.Project.Reseau.ECS4 = Me.ECS4.Text
            Me.Project.Reseau.ECS5 = Me.ECS5.Text
            Me.Project.Reseau.ECS6 = Me.ECS6.Text
            Me.Project.Reseau.ECS7 = Me.ECS7.Text
            Me.Project.Reseau.ECS8 = Me.ECS8.Text
            Me.Project.Reseau.ECS9 = Me.ECS9.Text
            Me.Project.Reseau.ECS10 = Me.ECS10.Text
            Me.Project.Reseau.ECS11 = Me.ECS11.Text
            Me.Project.Reseau.ECS12 = Me.ECS12.Text
            ' The ECS total is summed from the stored ECS1 to ECS12 in the same way.
            Me.Project.Reseau.ECSTotal = Me.Project.Reseau.ECS1 + Me.Project.Reseau.ECS2 + Me.Project.Reseau.ECS3 + Me.Project.Reseau.ECS4 + Me.Project.Reseau.ECS5 + Me.Project.Reseau.ECS6 + Me.Project.Reseau.ECS7 + Me.Project.Reseau.ECS8 + Me.Project.Reseau.ECS9 + Me.Project.Reseau.ECS10 + Me.Project.Reseau.ECS11 + Me.Project.Reseau.ECS12

            Me.Project.Reseau.UsageFixe1 = Me.UsageFixe1.Text
            Me.Project.Reseau.UsageFixe2 = Me.UsageFixe2.Text
            Me.Project.Reseau.UsageFixe3 = Me.UsageFixe3.Text
            Me.Project.Reseau.UsageFixe4 = Me.UsageFixe4.Text
            Me.Project.Reseau.UsageFixe5 = Me.UsageFixe5.Text
            Me.Project.Reseau.UsageFixe6 = Me.UsageFixe6.Text
            Me.Project.Reseau.UsageFixe7 = Me.UsageFixe7.Text
            Me.Project.Reseau.UsageFixe8 = Me.UsageFixe8.Text
            Me.Project.Reseau.UsageFixe9 = Me.UsageFixe9.Text
            Me.Project.Reseau.UsageFixe10 = Me.UsageFixe10.Text
            Me.Project.Reseau.UsageFixe11 = Me.UsageFixe11.Text
            Me.Project.Reseau.UsageFixe12 = Me.UsageFixe12.Text
            ' The fixed-use total is summed from the stored UsageFixe1 to UsageFixe12 in the same
            ' way.
            Me.Project.Reseau.UsageFixeTotal = Me.Project.Reseau.UsageFixe1 + Me.Project.Reseau.UsageFixe2 + Me.Project.Reseau.UsageFixe3 + Me.Project.Reseau.UsageFixe4 + Me.Project.Reseau.UsageFixe5 + Me.Project.Reseau.UsageFixe6 + Me.Project.Reseau.UsageFixe7 + Me.Project.Reseau.UsageFixe8 + Me.Project.Reseau.UsageFixe9 + Me.Project.Reseau.UsageFixe10 + Me.Project.Reseau.UsageFixe11 + Me.Project.Reseau.UsageFixe12

            Me.Project.Reseau.Pertes1 = Me.Pertes1.Text
            Me.Project.Reseau.Pertes2 = Me.Pertes2.Text
            Me.Project.Reseau.Pertes3 = Me.Pertes3.Text
            Me.Project.Reseau.Pertes4 = Me.Pertes4.Text
            Me.Project.Reseau.Pertes5 = Me.Pertes5.Text
            Me.Project.Reseau.Pertes6 = Me.Pertes6.Text
            Me.Project.Reseau.Pertes7 = Me.Pertes7.Text
            Me.Project.Reseau.Pertes8 = Me.Pertes8.Text
            Me.Project.Reseau.Pertes9 = Me.Pertes9.Text
            Me.Project.Reseau.Pertes10 = Me.Pertes10.Text
            Me.Project.Reseau.Pertes11 = Me.Pertes11.Text
            Me.Project.Reseau.Pertes12 = Me.Pertes12.Text
            ' The losses total is the last of the row totals. The monthly totals below reuse these
            ' stored row values.
            Me.Project.Reseau.PertesTotal = Me.Project.Reseau.Pertes1 + Me.Project.Reseau.Pertes2 + Me.Project.Reseau.Pertes3 + Me.Project.Reseau.Pertes4 + Me.Project.Reseau.Pertes5 + Me.Project.Reseau.Pertes6 + Me.Project.Reseau.Pertes7 + Me.Project.Reseau.Pertes8 + Me.Project.Reseau.Pertes9 + Me.Project.Reseau.Pertes10 + Me.Project.Reseau.Pertes11 + Me.Project.Reseau.Pertes12

            ' Each monthly total adds Pertes, UsageFixe, ECS and Chauffage for that month, and the
            ' Global row is left out. For example, January values of 5, 2, 3 and 10 give Total1 =
            ' 20.
            Me.Project.Reseau.Total1 = Me.Project.Reseau.Pertes1 + Me.Project.Reseau.UsageFixe1 + Me.Project.Reseau.ECS1 + Me.Project.Reseau.Chauffage1
            Me.Project.Reseau.Total2 = Me.Project.Reseau.Pertes2 + Me.Project.Reseau.UsageFixe2 + Me.Project.Reseau.ECS2 + Me.Project.Reseau.Chauffage2
            Me.Project.Reseau.Total3 = Me.Project.Reseau.Pertes3 + Me.Project.Reseau.UsageFixe3 + Me.Project.Reseau.ECS3 + Me.Project.Reseau.Chauffage3
            Me.Project.Reseau.Total4 = Me.Project.Reseau.Pertes4 + Me.Project.Reseau.UsageFixe4 + Me.Project.Reseau.ECS4 + Me.Project.Reseau.Chauffage4
            Me.Project.Reseau.Total5 = Me.Project.Reseau.Pertes5 + Me.Project.Reseau.UsageFixe5 + Me.Project.Reseau.ECS5 + Me.Project.Reseau.Chauffage5
            Me.Project.Reseau.Total6 = Me.Project.Reseau.Pertes6 + Me.Project.Reseau.UsageFixe6 + Me.Project.Reseau.ECS6 + Me.Project.Reseau.Chauffage6
            Me.Project.Reseau.Total7 = Me.Project.Reseau.Pertes7 + Me.Project.Reseau.UsageFixe7 + Me.Project.Reseau.ECS7 + Me.Project.Reseau.Chauffage7
            Me.Project.Reseau.Total8 = Me.Project.Reseau.Pertes8 + Me.Project.Reseau.UsageFixe8 + Me.Project.Reseau.ECS8 + Me.Project.Reseau.Chauffage8
            Me.Project.Reseau.Total9 = Me.Project.Reseau.Pertes9 + Me.Project.Reseau.UsageFixe9 + Me.Project.Reseau.ECS9 + Me.Project.Reseau.Chauffage9
            Me.Project.Reseau.Total10 = Me.Project.Reseau.Pertes10 + Me.Project.Reseau.UsageFixe10 + Me.Project.Reseau.ECS10 + Me.Project.Reseau.Chauffage10
            Me.Project.Reseau.Total11 = Me.Project.Reseau.Pertes11 + Me.Project.Reseau.UsageFixe11 + Me.Project.Reseau.ECS11 + Me.Project.Reseau.Chauffage11
            Me.Project.Reseau.Total12 = Me.Project.Reseau.Pertes12 + Me.Project.Reseau.UsageFixe12 + Me.Project.Reseau.ECS12 + Me.Project.Reseau.Chauffage12
            ' TotalTotal adds the twelve monthly totals. For numeric values it therefore equals
            ' PertesTotal + UsageFixeTotal + ECSTotal + ChauffageTotal.
            Me.Project.Reseau.TotalTotal = Me.Project.Reseau.Total1 + Me.Project.Reseau.Total2 + Me.Project.Reseau.Total3 + Me.Project.Reseau.Total4 + Me.Project.Reseau.Total5 + Me.Project.Reseau.Total6 + Me.Project.Reseau.Total7 + Me.Project.Reseau.Total8 + Me.Project.Reseau.Total9 + Me.Project.Reseau.Total10 + Me.Project.Reseau.Total11 + Me.Project.Reseau.Total12

            ' GlobalPertes, GlobalTECS and the twelve GlobalUsageFixe values are copied without
            ' any total being computed.
            Me.Project.Reseau.GlobalPertes = Me.GlobalPertes.Text
            Me.Project.Reseau.GlobalTECS = Me.GlobalTECS.Text

            Me.Project.Reseau.GlobalUsageFixe1 = Me.GlobalUsageFixe1.Text
            Me.Project.Reseau.GlobalUsageFixe2 = Me.GlobalUsageFixe2.Text
            Me.Project.Reseau.GlobalUsageFixe3 = Me.GlobalUsageFixe3.Text
            Me.Project.Reseau.GlobalUsageFixe4 = Me.GlobalUsageFixe4.Text
            Me.Project.Reseau.GlobalUsageFixe5 = Me.GlobalUsageFixe5.Text
            Me.Project.Reseau.GlobalUsageFixe6 = Me.GlobalUsageFixe6.Text
            Me.Project.Reseau.GlobalUsageFixe7 = Me.GlobalUsageFixe7.Text
            Me.Project.Reseau.GlobalUsageFixe8 = Me.GlobalUsageFixe8.Text
            Me.Project.Reseau.GlobalUsageFixe9 = Me.GlobalUsageFixe9.Text
            Me.Project.Reseau.GlobalUsageFixe10 = Me.GlobalUsageFixe10.Text
            Me.Project.Reseau.GlobalUsageFixe11 = Me.GlobalUsageFixe11.Text
            Me.Project.Reseau.GlobalUsageFixe12 = Me.GlobalUsageFixe12.Text

            'Installation solaire
            Me.Project.Collector.IdCollector = Me.ComboNomCapteur.SelectedIndex
            ' Nom is the combo item shown at SelectedIndex, while every coefficient is read from
            ' Capteurs at that same index. The combo's item order must therefore match Capteurs.
            ' With no selection the index is -1, and Items.Item(-1) raises
            ' ArgumentOutOfRangeException.
            Me.Project.Collector.Nom = Me.ComboNomCapteur.Items.Item(Me.ComboNomCapteur.SelectedIndex)
            Me.Project.Collector.eta0_SE = Capteurs(Me.Project.Collector.IdCollector).eta0_SE
            Me.Project.Collector.a1_SE = Capteurs(Me.Project.Collector.IdCollector).a1_SE
            Me.Project.Collector.a2_SE = Capteurs(Me.Project.Collector.IdCollector).a2_SE
            Me.Project.Collector.SEntree = Capteurs(Me.Project.Collector.IdCollector).SEntree
            Me.Project.Collector.b0 = Capteurs(Me.Project.Collector.IdCollector).b0
            Me.Project.Collector.C_SE = Capteurs(Me.Project.Collector.IdCollector).C_SE
            ' An empty box gives a count of 0. Any other text goes through the implicit conversion
            ' unchanged.
            If Me.NombreCapteur.Text <> "" Then
                Me.Project.Collector.Nombre = Me.NombreCapteur.Text
            Else
                Me.Project.Collector.Nombre = 0
            End If
            ' Convert.ToSingle parses using the current culture's decimal separator. Text it
            ' cannot parse, including an empty box, raises FormatException, which the Catch turns
            ' into a slope of 0. For example, "30" becomes 30 and "abc" becomes 0.
            Try
                Me.Project.Collector.Slope = Convert.ToSingle(Me.Slope.Text)
            Catch e1
                Me.Project.Collector.Slope = 0
            End Try
            ' Azimuth is handled the same way: parsable text is stored and anything else becomes
            ' 0.
            Try
                Me.Project.Collector.Azim = Convert.ToSingle(Me.Azimuth.Text)
            Catch e2
                Me.Project.Collector.Azim = 0
            End Try

            'Circuit solaire
            Me.Project.Solar_loop.Ltuyaux = Me.LongueurTuyaux.Text
            ' The pipe dimensions are converted implicitly and have no fallback for empty or
            ' non-numeric text.
            Me.Project.Solar_loop.Dtuyaux = Me.DiametreTuyaux.Text
            Me.Project.Solar_loop.Eisolant = Me.EpaisseurIsolant.Text

            'Ballon de stockage
            Me.Project.Tank.Vbal = Me.VolumeBallon.Text
            ' The tank volume, height and insulation thickness follow the same implicit conversion
            ' as the pipe values.
            Me.Project.Tank.Hbal = Me.HauteurBallon.Text
            Me.Project.Tank.EisolantBal = Me.EpaisseurIsolantBallon.Text

            'Chaudière bois 
            Me.Project.Appoint_bois.Pmax = Me.PuissanceMaxBois.Text
            ' The boiler combos store the selected item itself, not its index. MaintAn and
            ' MaintReg are compared below against exact texts such as "Non" and "Aucune", so the
            ' combo items must match those strings exactly.
            Me.Project.Appoint_bois.MaintAn = Me.ComboMaintenanceAnnuelleBois.Items.Item(Me.ComboMaintenanceAnnuelleBois.SelectedIndex)
            Me.Project.Appoint_bois.MaintReg = Me.ComboMaintenanceReguliereBois.Items.Item(Me.ComboMaintenanceReguliereBois.SelectedIndex)
            Me.Project.Appoint_bois.DebJ = Me.DebutMaintenanceBoisJour.Items.Item(Me.DebutMaintenanceBoisJour.SelectedIndex)
            Me.Project.Appoint_bois.FinJ = Me.FinMaintenanceBoisJour.Items.Item(Me.FinMaintenanceBoisJour.SelectedIndex)
            Me.Project.Appoint_bois.DebM = Me.DebutMaintenanceBoisMois.Items.Item(Me.DebutMaintenanceBoisMois.SelectedIndex)
            Me.Project.Appoint_bois.FinM = Me.FinMaintenanceBoisMois.Items.Item(Me.FinMaintenanceBoisMois.SelectedIndex)
            ' Efficiency1 belongs to the wood boiler. The gas boiler reads Efficiency2.
            Me.Project.Appoint_bois.Eff = Me.Efficiency1.Text

            'Chaudière gaz 
            Me.Project.Appoint_gaz.Pmax = Me.PuissanceMaxGaz.Text
            ' The gas boiler fields are read from their own set of combos in the same way as the
            ' wood ones, and each combo must have a selection.
            Me.Project.Appoint_gaz.MaintAn = Me.ComboMaintenanceAnnuelleGaz.Items.Item(Me.ComboMaintenanceAnnuelleGaz.SelectedIndex)
            Me.Project.Appoint_gaz.MaintReg = Me.ComboMaintenanceReguliereGaz.Items.Item(Me.ComboMaintenanceReguliereGaz.SelectedIndex)
            Me.Project.Appoint_gaz.DebJ = Me.DebutMaintenanceGazJour.Items.Item(Me.DebutMaintenanceGazJour.SelectedIndex)
            Me.Project.Appoint_gaz.FinJ = Me.FinMaintenanceGazJour.Items.Item(Me.FinMaintenanceGazJour.SelectedIndex)
            Me.Project.Appoint_gaz.DebM = Me.DebutMaintenanceGazMois.Items.Item(Me.DebutMaintenanceGazMois.SelectedIndex)
            Me.Project.Appoint_gaz.FinM = Me.FinMaintenanceGazMois.Items.Item(Me.FinMaintenanceGazMois.SelectedIndex)
            Me.Project.Appoint_gaz.Eff = Me.Efficiency2.Text

            'Calcul  la durée de la maintenance chaudière bois
            'Calcul du nombre de jours par mois
            DebMois = Me.Project.Appoint_bois.DebM
            ' NbJoursMois fills DebNb and DebJourparMois from the start month. Only DebNb is used
            ' below, as an offset added to the day. These Deb and Fin variables are form-level
            ' fields, not locals.
            Outils.NbJoursMois(DebMois, DebNb, DebJourparMois)

            FinMois = Me.Project.Appoint_bois.FinM
            ' The end month gives FinNb in the same way, which is added to FinJ below.
            Outils.NbJoursMois(FinMois, FinNb, FinJourparMois)

            ' Any annual maintenance text other than "Non" counts as scheduled, and MaintAnOff
            ' records the case as 1. The "Non" case records 2.
            If Me.Project.Appoint_bois.MaintAn <> "Non" Then
                ' Both end days are included, hence the +1. Start subtracts 1, so a start position
                ' of 1 gives 0 s. For example, DebJ = 10, FinJ = 20 and DebNb = FinNb = 31 give a
                ' period of 86400 × 11 = 950400 s and a start of 86400 × 40 = 3456000 s.
                Me.Project.Appoint_bois.MaintAnPeriod = 3600 * 24 * (Project.Appoint_bois.FinJ + FinNb - (Project.Appoint_bois.DebJ + DebNb) + 1)  'durée maintenance annuelle en s 
                Me.Project.Appoint_bois.MaintAnStart = 3600 * 24 * (Me.Project.Appoint_bois.DebJ + DebNb - 1)            'temps depuis le début de l'année de cette maintenance en s
                Me.Project.Appoint_bois.MaintAnOff = 1                                                                    'doit elle être faite
            Else
                ' With no annual maintenance, the period is set to a full 365-day year (31536000
                ' s) starting at 0.
                Me.Project.Appoint_bois.MaintAnPeriod = 24 * 3600 * 365  'durée maintenance annuelle en s 
                Me.Project.Appoint_bois.MaintAnStart = 0                 'temps depuis le début de l'année de cette maintenance en s
                Me.Project.Appoint_bois.MaintAnOff = 2                   'doit elle être faite
            End If

            'Durée des interventions de maintenance fréquente (chaudière bois)
            If Me.Project.Appoint_bois.MaintReg = "Aucune" Then
                Me.Project.Appoint_bois.MaintRegWidth = 100     'durée maintenance reguliere % de la durée de fonctionnement 
                Me.Project.Appoint_bois.MaintRegPeriod = 24 * 3600 * 365    'durée maintenance reguliere en s 
                Me.Project.Appoint_bois.MaintRegnPeriod = 1     'nb maintenances réguliéres chaque année
            ElseIf Me.Project.Appoint_bois.MaintReg = "1 jour par semaine" Then
                Me.Project.Appoint_bois.MaintRegWidth = 85.75343
                Me.Project.Appoint_bois.MaintRegPeriod = 606461.56
                Me.Project.Appoint_bois.MaintRegnPeriod = 53
            ElseIf Me.Project.Appoint_bois.MaintReg = "2 jour par mois" Then
                Me.Project.Appoint_bois.MaintRegWidth = 93.425
                Me.Project.Appoint_bois.MaintRegPeriod = 1314000
                Me.Project.Appoint_bois.MaintRegnPeriod = 25
            ElseIf Me.Project.Appoint_bois.MaintReg = "1 jour par mois" Then
                Me.Project.Appoint_bois.MaintRegWidth = 96.71
                Me.Project.Appoint_bois.MaintRegPeriod = 2628000
                Me.Project.Appoint_bois.MaintRegnPeriod = 13
            End If

            'Calcul  la durée de la maintenance des chaudières gaz
            'Calcul du nombre de jours par mois
            DebMois = Me.Project.Appoint_gaz.DebM
            ' The same Deb and Fin fields are reused for the gas boiler and overwritten. The wood
            ' results must already be stored in Appoint_bois, so this block must stay after the
            ' wood block.
            Outils.NbJoursMois(DebMois, DebNb, DebJourparMois)
            FinMois = Me.Project.Appoint_gaz.FinM
            Outils.NbJoursMois(FinMois, FinNb, FinJourparMois)

            ' The gas annual maintenance uses the same rule and the same day arithmetic as the
            ' wood boiler, with its own day and month values.
            If Me.Project.Appoint_gaz.MaintAn <> "Non" Then
                Me.Project.Appoint_gaz.MaintAnPeriod = 3600 * 24 * (Me.Project.Appoint_gaz.FinJ + FinNb - (Me.Project.Appoint_gaz.DebJ + DebNb) + 1)  'durée maintenance annuelle en s 
                Me.Project.Appoint_gaz.MaintAnStart = 3600 * 24 * (Me.Project.Appoint_gaz.DebJ + DebNb - 1)            'temps depuis le début de l'année de cette maintenance en s
                Me.Project.Appoint_gaz.MaintAnOff = 1                                                                    'doit elle être faite
            Else
                Me.Project.Appoint_gaz.MaintAnPeriod = 24 * 3600 * 365  'durée maintenance annuelle en s 
                Me.Project.Appoint_gaz.MaintAnStart = 0                 'temps depuis le début de l'année de cette maintenance en s
                Me.Project.Appoint_gaz.MaintAnOff = 2                   'doit elle être faite
            End If

            'Durée des interventions de maintenance fréquente (chaudière gaz)
            If Me.Project.Appoint_gaz.MaintReg = "Aucune" Then
                Me.Project.Appoint_gaz.MaintRegWidth = 100                 'durée maintenance reguliere % de la durée de fonctionnement 
                Me.Project.Appoint_gaz.MaintRegPeriod = 24 * 3600 * 365    'durée maintenance reguliere en s 
                Me.Project.Appoint_gaz.MaintRegnPeriod = 1                 'nb maintenances réguliéres chaque année
            ElseIf Me.Project.Appoint_gaz.MaintReg = "1 jour par semaine" Then
                Me.Project.Appoint_gaz.MaintRegWidth = 85.75343
                Me.Project.Appoint_gaz.MaintRegPeriod = 606461.56
                Me.Project.Appoint_gaz.MaintRegnPeriod = 53
            ElseIf Me.Project.Appoint_gaz.MaintReg = "2 jour par mois" Then
                Me.Project.Appoint_gaz.MaintRegWidth = 93.425
                Me.Project.Appoint_gaz.MaintRegPeriod = 1314000
                Me.Project.Appoint_gaz.MaintRegnPeriod = 25
            ElseIf Me.Project.Appoint_gaz.MaintReg = "1 jour par mois" Then
                Me.Project.Appoint_gaz.MaintRegWidth = 96.71
                Me.Project.Appoint_gaz.MaintRegPeriod = 2628000
                Me.Project.Appoint_gaz.MaintRegnPeriod = 13
            End If

            'Données économiques
            Me.Project.DonneesEco.CoutCentraleSolaireUnitaire = Me.ECO_CoutSolaireUnitaire.Text
            Me.Project.DonneesEco.CoutStockageUnitaire = Me.ECO_CoutStockageUnitaire.Text
            Me.Project.DonneesEco.ConsoElec = Me.ECO_ConsoElec.Text
            Me.Project.DonneesEco.EntretienRenouv = Me.ECO_EntretienRenouv.Text
            Me.Project.DonneesEco.LocTerrain = Me.ECO_LocTerrain.Text
            Me.Project.DonneesEco.FraisGestionAssu = Me.ECO_FraisGestionAssu.Text
            Me.Project.DonneesEco.TauxAideCentraleSolaire = Me.ECO_TauxAideCentraleSolaire.Text
            Me.Project.DonneesEco.TauxAideStockage = Me.ECO_TauxAideStockage.Text
            Me.Project.DonneesEco.FondPropre = Me.ECO_FondPropre.Text
            Me.Project.DonneesEco.TauxEmprunt = Me.ECO_TauxEmprunt.Text
            Me.Project.DonneesEco.DureeAnalyseEco = Me.ECO_DureeAnalyseEco.Text
            Me.Project.DonneesEco.PrixElec = Me.ECO_PrixElec.Text
            Me.Project.DonneesEco.PrixEnergie1 = Me.ECO_PrixEnergie1.Text
            Me.Project.DonneesEco.PrixEnergie2 = Me.ECO_PrixEnergie2.Text
            Me.Project.DonneesEco.TauxActualisation = Me.ECO_TauxActualisation.Text
            Me.Project.DonneesEco.AugmPrixElec = Me.ECO_AugmPrixElec.Text
            Me.Project.DonneesEco.AugmPrixEnergie1 = Me.ECO_AugmPrixEnergie1.Text
            Me.Project.DonneesEco.AugmPrixEnergie2 = Me.ECO_AugmPrixEnergie2.Text
            Me.Project.DonneesEco.AugmPrixMO = Me.ECO_AugmPrixMO.Text

            ' ChangeEtude is set only after every copy above has succeeded. If a conversion raises
            ' an exception first, the handler stops there, Project is left partly updated and
            ' ChangeEtude is not set.
            ChangeEtude = True

            ' After any accepted change, the report and export controls are disabled and the
            ' progress bar and ChargementNoyauCalcul are hidden. Nothing in this handler turns
            ' them back on.
            Me.AffichageRapport.Enabled = False
            Me.AffichageRapport2.Enabled = False
            Me.ExportResultat.Enabled = False
            Me.ProgressBar1.Visible = False
            Me.ChargementNoyauCalcul.Visible = False

        End If
    End Sub

End Class
