Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauProjetToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnProjetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvegarderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvegarderToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvergarderSousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLaideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposDOcaSimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauProjetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauProjetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnProjetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvegarderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvergarderSousToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FermerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLaideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposDe_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RechercheWeb_picto = New System.Windows.Forms.PictureBox()
        Me.Help_DonneesGeo_Picto = New System.Windows.Forms.PictureBox()
        Me.StationMeteo = New System.Windows.Forms.ComboBox()
        Me.Help_CapteursSolaires_Picto = New System.Windows.Forms.PictureBox()
        Me.Help_Matlab_Picto = New System.Windows.Forms.PictureBox()
        Me.Help_Rapport_Picto = New System.Windows.Forms.PictureBox()
        Me.Help_Picto_Bilan = New System.Windows.Forms.PictureBox()
        Me.Help_Picto_Environnement = New System.Windows.Forms.PictureBox()
        Me.ReseauTdepFixeC = New System.Windows.Forms.TextBox()
        Me.ReseauTdepFixe = New System.Windows.Forms.TextBox()
        Me.Global2 = New System.Windows.Forms.TextBox()
        Me.GlobalTotal = New System.Windows.Forms.TextBox()
        Me.Global1 = New System.Windows.Forms.TextBox()
        Me.Global12 = New System.Windows.Forms.TextBox()
        Me.Global11 = New System.Windows.Forms.TextBox()
        Me.Global10 = New System.Windows.Forms.TextBox()
        Me.Global9 = New System.Windows.Forms.TextBox()
        Me.Global8 = New System.Windows.Forms.TextBox()
        Me.Global7 = New System.Windows.Forms.TextBox()
        Me.Global6 = New System.Windows.Forms.TextBox()
        Me.Global5 = New System.Windows.Forms.TextBox()
        Me.Global4 = New System.Windows.Forms.TextBox()
        Me.Global3 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Chauffage3 = New System.Windows.Forms.TextBox()
        Me.Chauffage4 = New System.Windows.Forms.TextBox()
        Me.Chauffage5 = New System.Windows.Forms.TextBox()
        Me.Chauffage6 = New System.Windows.Forms.TextBox()
        Me.Chauffage7 = New System.Windows.Forms.TextBox()
        Me.Chauffage8 = New System.Windows.Forms.TextBox()
        Me.Chauffage9 = New System.Windows.Forms.TextBox()
        Me.Chauffage10 = New System.Windows.Forms.TextBox()
        Me.Chauffage11 = New System.Windows.Forms.TextBox()
        Me.Chauffage12 = New System.Windows.Forms.TextBox()
        Me.ChauffageTotal = New System.Windows.Forms.TextBox()
        Me.Chauffage2 = New System.Windows.Forms.TextBox()
        Me.ECS3 = New System.Windows.Forms.TextBox()
        Me.ECS4 = New System.Windows.Forms.TextBox()
        Me.ECS5 = New System.Windows.Forms.TextBox()
        Me.ECS6 = New System.Windows.Forms.TextBox()
        Me.ECS7 = New System.Windows.Forms.TextBox()
        Me.ECS8 = New System.Windows.Forms.TextBox()
        Me.ECS9 = New System.Windows.Forms.TextBox()
        Me.ECS10 = New System.Windows.Forms.TextBox()
        Me.ECS11 = New System.Windows.Forms.TextBox()
        Me.ECS12 = New System.Windows.Forms.TextBox()
        Me.ECS1 = New System.Windows.Forms.TextBox()
        Me.ECSTotal = New System.Windows.Forms.TextBox()
        Me.ECS2 = New System.Windows.Forms.TextBox()
        Me.UsageFixe3 = New System.Windows.Forms.TextBox()
        Me.UsageFixe4 = New System.Windows.Forms.TextBox()
        Me.UsageFixe5 = New System.Windows.Forms.TextBox()
        Me.UsageFixe6 = New System.Windows.Forms.TextBox()
        Me.UsageFixe7 = New System.Windows.Forms.TextBox()
        Me.UsageFixe8 = New System.Windows.Forms.TextBox()
        Me.UsageFixe9 = New System.Windows.Forms.TextBox()
        Me.UsageFixe10 = New System.Windows.Forms.TextBox()
        Me.UsageFixe11 = New System.Windows.Forms.TextBox()
        Me.UsageFixe12 = New System.Windows.Forms.TextBox()
        Me.UsageFixe1 = New System.Windows.Forms.TextBox()
        Me.UsageFixeTotal = New System.Windows.Forms.TextBox()
        Me.UsageFixe2 = New System.Windows.Forms.TextBox()
        Me.Pertes3 = New System.Windows.Forms.TextBox()
        Me.Pertes4 = New System.Windows.Forms.TextBox()
        Me.Pertes5 = New System.Windows.Forms.TextBox()
        Me.Pertes6 = New System.Windows.Forms.TextBox()
        Me.Pertes7 = New System.Windows.Forms.TextBox()
        Me.Pertes8 = New System.Windows.Forms.TextBox()
        Me.Pertes9 = New System.Windows.Forms.TextBox()
        Me.Pertes10 = New System.Windows.Forms.TextBox()
        Me.Pertes11 = New System.Windows.Forms.TextBox()
        Me.Pertes12 = New System.Windows.Forms.TextBox()
        Me.Pertes1 = New System.Windows.Forms.TextBox()
        Me.PertesTotal = New System.Windows.Forms.TextBox()
        Me.Pertes2 = New System.Windows.Forms.TextBox()
        Me.Total3 = New System.Windows.Forms.TextBox()
        Me.Total4 = New System.Windows.Forms.TextBox()
        Me.Total5 = New System.Windows.Forms.TextBox()
        Me.Total6 = New System.Windows.Forms.TextBox()
        Me.Total7 = New System.Windows.Forms.TextBox()
        Me.Total8 = New System.Windows.Forms.TextBox()
        Me.Total9 = New System.Windows.Forms.TextBox()
        Me.Total10 = New System.Windows.Forms.TextBox()
        Me.Total11 = New System.Windows.Forms.TextBox()
        Me.Total12 = New System.Windows.Forms.TextBox()
        Me.Total1 = New System.Windows.Forms.TextBox()
        Me.TotalTotal = New System.Windows.Forms.TextBox()
        Me.Total2 = New System.Windows.Forms.TextBox()
        Me.ReseauTdepextVar1C = New System.Windows.Forms.TextBox()
        Me.ReseauTdepVar1C = New System.Windows.Forms.TextBox()
        Me.ReseauTdepextVar2C = New System.Windows.Forms.TextBox()
        Me.ReseauTdepVar2C = New System.Windows.Forms.TextBox()
        Me.ReseauTdepVar2 = New System.Windows.Forms.TextBox()
        Me.ReseauTdepextVar2 = New System.Windows.Forms.TextBox()
        Me.ReseauTdepVar1 = New System.Windows.Forms.TextBox()
        Me.ReseauTdepextVar1 = New System.Windows.Forms.TextBox()
        Me.Chauffage1 = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar2 = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar2 = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar1 = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar1 = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar2C = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar2C = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar1C = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar1C = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar3C = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar3C = New System.Windows.Forms.TextBox()
        Me.ReseauTretVar3 = New System.Windows.Forms.TextBox()
        Me.ReseauTretextVar3 = New System.Windows.Forms.TextBox()
        Me.ReseauQretVarVarC = New System.Windows.Forms.TextBox()
        Me.ReseauQretVarVar = New System.Windows.Forms.TextBox()
        Me.ReseauQretVarFixe = New System.Windows.Forms.TextBox()
        Me.ReseauTretFixeC = New System.Windows.Forms.TextBox()
        Me.ReseauTretFixe = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe1 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe2 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe3 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe4 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe5 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe6 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe7 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe8 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe9 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe10 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe11 = New System.Windows.Forms.TextBox()
        Me.GlobalUsageFixe12 = New System.Windows.Forms.TextBox()
        Me.TabPage_Resultats = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ChartTCS = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ChartCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BoxTauxCouvSolaire = New System.Windows.Forms.TextBox()
        Me.BoxProdSolaire = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.LabelCO2evite = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.ExportResultat = New System.Windows.Forms.Button()
        Me.AffichageRapport = New System.Windows.Forms.Button()
        Me.AffichageRapport2 = New System.Windows.Forms.Button()
        Me.Dymola_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ChargementNoyauCalcul = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Dymola_Generation = New System.Windows.Forms.Button()
        Me.TableauResultats = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.DataGridResultatsAnnuels = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Energie_Eco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridResultatsMensuels = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ECO_InvestHorsAideParm2 = New System.Windows.Forms.TextBox()
        Me.ECO_AideParTEP = New System.Windows.Forms.TextBox()
        Me.ECO_LCOE = New System.Windows.Forms.TextBox()
        Me.ECO_InvestAvecAide = New System.Windows.Forms.TextBox()
        Me.ECO_AideTotale = New System.Windows.Forms.TextBox()
        Me.ECO_InvestHorsAide = New System.Windows.Forms.TextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TabPage_Config = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.RadioRetourRetour = New System.Windows.Forms.RadioButton()
        Me.RadioRetourDepart = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.RadioAvec = New System.Windows.Forms.RadioButton()
        Me.RadioSans = New System.Windows.Forms.RadioButton()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.RadioDecentralise = New System.Windows.Forms.RadioButton()
        Me.RadioCentralise = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboIsolantBallon = New System.Windows.Forms.ComboBox()
        Me.VolumeBallon = New System.Windows.Forms.TextBox()
        Me.HauteurBallon = New System.Windows.Forms.TextBox()
        Me.EpaisseurIsolantBallon = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EpaisseurIsolant = New System.Windows.Forms.TextBox()
        Me.ComboIsolantTuyau = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DiametreTuyaux = New System.Windows.Forms.TextBox()
        Me.LongueurTuyaux = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SEntreeUnitaire = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Eta0 = New System.Windows.Forms.TextBox()
        Me.a1 = New System.Windows.Forms.TextBox()
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.Azimuth = New System.Windows.Forms.TextBox()
        Me.SEntreeTotale = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ComboNomCapteur = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Slope = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NombreCapteur = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.FinMaintenanceBoisMois = New System.Windows.Forms.ComboBox()
        Me.FinMaintenanceBoisJour = New System.Windows.Forms.ComboBox()
        Me.DebutMaintenanceBoisMois = New System.Windows.Forms.ComboBox()
        Me.DebutMaintenanceBoisJour = New System.Windows.Forms.ComboBox()
        Me.ComboMaintenanceAnnuelleBois = New System.Windows.Forms.ComboBox()
        Me.ComboEnergieAppoint1 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboMaintenanceReguliereBois = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Efficiency1 = New System.Windows.Forms.TextBox()
        Me.PuissanceMaxBois = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboEnergieAppoint2 = New System.Windows.Forms.ComboBox()
        Me.FinMaintenanceGazMois = New System.Windows.Forms.ComboBox()
        Me.FinMaintenanceGazJour = New System.Windows.Forms.ComboBox()
        Me.DebutMaintenanceGazMois = New System.Windows.Forms.ComboBox()
        Me.DebutMaintenanceGazJour = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboMaintenanceAnnuelleGaz = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboMaintenanceReguliereGaz = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Efficiency2 = New System.Windows.Forms.TextBox()
        Me.PuissanceMaxGaz = New System.Windows.Forms.TextBox()
        Me.TabPage_InfoGéné = New System.Windows.Forms.TabPage()
        Me.GroupBox62 = New System.Windows.Forms.GroupBox()
        Me.Button_SelectionnerFichierBesoin = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EtudeRealiseePar = New System.Windows.Forms.TextBox()
        Me.DateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaitreOuvrage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.GroupBox_DonnéesGéo = New System.Windows.Forms.GroupBox()
        Me.GroupBox_DonneesClimatiques_Fichier = New System.Windows.Forms.GroupBox()
        Me.LabelFichierMeteo_Irrad = New System.Windows.Forms.Label()
        Me.LabelFichierMeteo_TempExt = New System.Windows.Forms.Label()
        Me.LabelFichierMeteo_Lat = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_NomFichierClimatique = New System.Windows.Forms.Label()
        Me.Button_SelectionnerFichierClimatique = New System.Windows.Forms.Button()
        Me.RadioButton_DonneesClimatiques_Fichier = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DonneesClimatiques_Biblio = New System.Windows.Forms.RadioButton()
        Me.GroupBox_InfoGéné = New System.Windows.Forms.GroupBox()
        Me.NomProjet = New System.Windows.Forms.TextBox()
        Me.Adresse2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Adresse1 = New System.Windows.Forms.TextBox()
        Me.Ville = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Infogen = New System.Windows.Forms.TabControl()
        Me.TabPage_économique = New System.Windows.Forms.TabPage()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ECO_DureeAnalyseEco = New System.Windows.Forms.TextBox()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.ECO_TauxActualisation = New System.Windows.Forms.TextBox()
        Me.ECO_AugmPrixElec = New System.Windows.Forms.TextBox()
        Me.ECO_AugmPrixEnergie1 = New System.Windows.Forms.TextBox()
        Me.ECO_AugmPrixEnergie2 = New System.Windows.Forms.TextBox()
        Me.ECO_AugmPrixMO = New System.Windows.Forms.TextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ECO_CoutStockageUnitaire = New System.Windows.Forms.TextBox()
        Me.ECO_CoutSolaireUnitaire = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.ECO_PrixElec = New System.Windows.Forms.TextBox()
        Me.ECO_PrixEnergie1 = New System.Windows.Forms.TextBox()
        Me.ECO_PrixEnergie2 = New System.Windows.Forms.TextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.ECO_FraisGestionAssu = New System.Windows.Forms.TextBox()
        Me.ECO_LocTerrain = New System.Windows.Forms.TextBox()
        Me.ECO_EntretienRenouv = New System.Windows.Forms.TextBox()
        Me.ECO_ConsoElec = New System.Windows.Forms.TextBox()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.ECO_TauxAideStockage = New System.Windows.Forms.TextBox()
        Me.ECO_TauxEmprunt = New System.Windows.Forms.TextBox()
        Me.ECO_FondPropre = New System.Windows.Forms.TextBox()
        Me.ECO_TauxAideCentraleSolaire = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.ChartEco = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_Matériel = New System.Windows.Forms.TabPage()
        Me.TabBallons = New System.Windows.Forms.TabControl()
        Me.TabCapteurs = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAvisTechnique = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKeymark = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPerformance = New System.Windows.Forms.RadioButton()
        Me.GraphRendementCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TextDateAvisTech = New System.Windows.Forms.TextBox()
        Me.TextAvisTechnique = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextTypeCapteur = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.EnregistreCapteur = New System.Windows.Forms.Button()
        Me.EnregistreNouveauCapteur = New System.Windows.Forms.Button()
        Me.TextSE = New System.Windows.Forms.TextBox()
        Me.TextSHT = New System.Windows.Forms.TextBox()
        Me.TextModele = New System.Windows.Forms.TextBox()
        Me.TextFabricant = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextDateCertif = New System.Windows.Forms.TextBox()
        Me.TextCertifKeymark = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextB0 = New System.Windows.Forms.TextBox()
        Me.TextC = New System.Windows.Forms.TextBox()
        Me.TextA2 = New System.Windows.Forms.TextBox()
        Me.TextA1 = New System.Windows.Forms.TextBox()
        Me.TextEta0 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ComboCapteur = New System.Windows.Forms.ComboBox()
        Me.WebBrowserCapteur = New System.Windows.Forms.WebBrowser()
        Me.TabBallonStockage = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.ImageBallon = New System.Windows.Forms.PictureBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Text_TCons_App = New System.Windows.Forms.TextBox()
        Me.GroupBox_AppointPAC = New System.Windows.Forms.GroupBox()
        Me.TextBox_HPAC_Haut = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox_HPAC_Bas = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.GroupBox_AppointElec = New System.Windows.Forms.GroupBox()
        Me.TextBox_HRElec = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox_PRElec = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Radio_AppointPAC = New System.Windows.Forms.RadioButton()
        Me.GroupBox_AppointHydrau = New System.Windows.Forms.GroupBox()
        Me.TextEchApp_HEchApp = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextEchApp_HApp = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.RadioEchApp_Surf = New System.Windows.Forms.RadioButton()
        Me.RadioEchApp_UA = New System.Windows.Forms.RadioButton()
        Me.TextEchApp_Surf = New System.Windows.Forms.TextBox()
        Me.TextEchApp_UA = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Radio_AppointElec = New System.Windows.Forms.RadioButton()
        Me.Radio_AppointHydrau = New System.Windows.Forms.RadioButton()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextHauteur = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextVolume = New System.Windows.Forms.TextBox()
        Me.TextDiametre = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextFabricantBallon = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextModeleBallon = New System.Windows.Forms.TextBox()
        Me.EnregistreBallon = New System.Windows.Forms.Button()
        Me.EnregistreNouveauBallon = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextEchSol_HR = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.RadioEchSol_Surf = New System.Windows.Forms.RadioButton()
        Me.RadioEchSol_UA = New System.Windows.Forms.RadioButton()
        Me.TextEchSol_Surf = New System.Windows.Forms.TextBox()
        Me.TextEchSol_UA = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RadioPertes_Theo = New System.Windows.Forms.RadioButton()
        Me.RadioPertes_CR = New System.Windows.Forms.RadioButton()
        Me.RadioPertes_CE = New System.Windows.Forms.RadioButton()
        Me.RadioPertes_UA = New System.Windows.Forms.RadioButton()
        Me.TextPertes_EpIso = New System.Windows.Forms.TextBox()
        Me.TextPertes_LambdaIso = New System.Windows.Forms.TextBox()
        Me.TextPertes_CR = New System.Windows.Forms.TextBox()
        Me.TextPertes_CE = New System.Windows.Forms.TextBox()
        Me.TextPertes_UA = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ComboBallon = New System.Windows.Forms.ComboBox()
        Me.TabPage_réseau = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Données = New System.Windows.Forms.TabPage()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.GlobalTECS = New System.Windows.Forms.TextBox()
        Me.GlobalPertes = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.ReseauChoixEnergieProduite = New System.Windows.Forms.ComboBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.ReseauFinM = New System.Windows.Forms.ComboBox()
        Me.ReseauDebJ = New System.Windows.Forms.ComboBox()
        Me.ReseauFinJ = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ReseauDebM = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ReseauMeteoTextRef = New System.Windows.Forms.TextBox()
        Me.ReseauMeteoSite = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.ReseauQretFixeC = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.ReseauQretFixe = New System.Windows.Forms.TextBox()
        Me.ReseauChoixTret = New System.Windows.Forms.ComboBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.ReseauChoixTdep = New System.Windows.Forms.ComboBox()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Résultats = New System.Windows.Forms.TabPage()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.Chart_Monotone = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.Chart_ProfilDeCharge = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.Chart_DonneesReseau = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.Chart_BilansMensuels = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.dlgPrintPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.dlgPrint = New System.Windows.Forms.PrintDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog_FichierClimatique = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog_FichierBesoin = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.RechercheWeb_picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_DonneesGeo_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_CapteursSolaires_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Matlab_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Rapport_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Picto_Bilan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Picto_Environnement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Resultats.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ChartTCS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.Dymola_GroupBox.SuspendLayout()
        Me.TableauResultats.SuspendLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage_Config.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.TabPage_InfoGéné.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_DonnéesGéo.SuspendLayout()
        Me.GroupBox_DonneesClimatiques_Fichier.SuspendLayout()
        Me.GroupBox_InfoGéné.SuspendLayout()
        Me.Infogen.SuspendLayout()
        Me.TabPage_économique.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        CType(Me.ChartEco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Matériel.SuspendLayout()
        Me.TabBallons.SuspendLayout()
        Me.TabCapteurs.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.GraphRendementCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabBallonStockage.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.ImageBallon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox_AppointPAC.SuspendLayout()
        Me.GroupBox_AppointElec.SuspendLayout()
        Me.GroupBox_AppointHydrau.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Données.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Résultats.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        CType(Me.Chart_Monotone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox60.SuspendLayout()
        CType(Me.Chart_ProfilDeCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox59.SuspendLayout()
        CType(Me.Chart_DonneesReseau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox58.SuspendLayout()
        CType(Me.Chart_BilansMensuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjetToolStripMenuItem, Me.SauvegarderToolStripMenuItem1, Me.ImprimerToolStripMenuItem1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(57, 20)
        Me.FichierToolStripMenuItem1.Text = "Fichier"
        '
        'ProjetToolStripMenuItem
        '
        Me.ProjetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauProjetToolStripMenuItem2, Me.OuvrirUnProjetToolStripMenuItem1})
        Me.ProjetToolStripMenuItem.Name = "ProjetToolStripMenuItem"
        Me.ProjetToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ProjetToolStripMenuItem.Text = "Projet"
        '
        'NouveauProjetToolStripMenuItem2
        '
        Me.NouveauProjetToolStripMenuItem2.Name = "NouveauProjetToolStripMenuItem2"
        Me.NouveauProjetToolStripMenuItem2.Size = New System.Drawing.Size(163, 22)
        Me.NouveauProjetToolStripMenuItem2.Text = "Nouveau projet"
        '
        'OuvrirUnProjetToolStripMenuItem1
        '
        Me.OuvrirUnProjetToolStripMenuItem1.Name = "OuvrirUnProjetToolStripMenuItem1"
        Me.OuvrirUnProjetToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.OuvrirUnProjetToolStripMenuItem1.Text = "Ouvrir un projet"
        '
        'SauvegarderToolStripMenuItem1
        '
        Me.SauvegarderToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SauvegarderToolStripMenuItem2, Me.SauvergarderSousToolStripMenuItem})
        Me.SauvegarderToolStripMenuItem1.Name = "SauvegarderToolStripMenuItem1"
        Me.SauvegarderToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.SauvegarderToolStripMenuItem1.Text = "Sauvegarder"
        '
        'SauvegarderToolStripMenuItem2
        '
        Me.SauvegarderToolStripMenuItem2.Name = "SauvegarderToolStripMenuItem2"
        Me.SauvegarderToolStripMenuItem2.Size = New System.Drawing.Size(185, 22)
        Me.SauvegarderToolStripMenuItem2.Text = "Sauvegarder"
        '
        'SauvergarderSousToolStripMenuItem
        '
        Me.SauvergarderSousToolStripMenuItem.Name = "SauvergarderSousToolStripMenuItem"
        Me.SauvergarderSousToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SauvergarderSousToolStripMenuItem.Text = "Sauvergarder sous..."
        '
        'ImprimerToolStripMenuItem1
        '
        Me.ImprimerToolStripMenuItem1.Name = "ImprimerToolStripMenuItem1"
        Me.ImprimerToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.ImprimerToolStripMenuItem1.Text = "Imprimer"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLaideToolStripMenuItem1, Me.AProposDOcaSimToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'AfficherLaideToolStripMenuItem1
        '
        Me.AfficherLaideToolStripMenuItem1.Name = "AfficherLaideToolStripMenuItem1"
        Me.AfficherLaideToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.AfficherLaideToolStripMenuItem1.Text = "Afficher l'aide"
        '
        'AProposDOcaSimToolStripMenuItem
        '
        Me.AProposDOcaSimToolStripMenuItem.Name = "AProposDOcaSimToolStripMenuItem"
        Me.AProposDOcaSimToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AProposDOcaSimToolStripMenuItem.Text = "A propos d'OCaSim"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauProjetToolStripMenuItem, Me.FermerToolStripMenuItem, Me.ImprimerToolStripMenuItem, Me.FermerToolStripMenuItem1})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'NouveauProjetToolStripMenuItem
        '
        Me.NouveauProjetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauProjetToolStripMenuItem1, Me.OuvrirUnProjetToolStripMenuItem})
        Me.NouveauProjetToolStripMenuItem.Name = "NouveauProjetToolStripMenuItem"
        Me.NouveauProjetToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.NouveauProjetToolStripMenuItem.Text = "Projet"
        '
        'NouveauProjetToolStripMenuItem1
        '
        Me.NouveauProjetToolStripMenuItem1.Name = "NouveauProjetToolStripMenuItem1"
        Me.NouveauProjetToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.NouveauProjetToolStripMenuItem1.Text = "Nouveau projet"
        '
        'OuvrirUnProjetToolStripMenuItem
        '
        Me.OuvrirUnProjetToolStripMenuItem.Name = "OuvrirUnProjetToolStripMenuItem"
        Me.OuvrirUnProjetToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.OuvrirUnProjetToolStripMenuItem.Text = "Ouvrir un projet"
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SauvegarderToolStripMenuItem, Me.SauvergarderSousToolStripMenuItem1})
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.FermerToolStripMenuItem.Text = "Sauvegarder"
        '
        'SauvegarderToolStripMenuItem
        '
        Me.SauvegarderToolStripMenuItem.Name = "SauvegarderToolStripMenuItem"
        Me.SauvegarderToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SauvegarderToolStripMenuItem.Text = "Sauvegarder"
        '
        'SauvergarderSousToolStripMenuItem1
        '
        Me.SauvergarderSousToolStripMenuItem1.Name = "SauvergarderSousToolStripMenuItem1"
        Me.SauvergarderSousToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.SauvergarderSousToolStripMenuItem1.Text = "Sauvegarder sous..."
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        '
        'FermerToolStripMenuItem1
        '
        Me.FermerToolStripMenuItem1.Name = "FermerToolStripMenuItem1"
        Me.FermerToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.FermerToolStripMenuItem1.Text = "Quitter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLaideToolStripMenuItem, Me.AProposDe_ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AfficherLaideToolStripMenuItem
        '
        Me.AfficherLaideToolStripMenuItem.Name = "AfficherLaideToolStripMenuItem"
        Me.AfficherLaideToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AfficherLaideToolStripMenuItem.Text = "Afficher l'aide"
        '
        'AProposDe_ToolStripMenuItem
        '
        Me.AProposDe_ToolStripMenuItem.Name = "AProposDe_ToolStripMenuItem"
        Me.AProposDe_ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AProposDe_ToolStripMenuItem.Text = "A propos de OcaSim"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Fichier OCASIM|*.ocasim"
        '
        'RechercheWeb_picto
        '
        Me.RechercheWeb_picto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RechercheWeb_picto.Image = CType(resources.GetObject("RechercheWeb_picto.Image"), System.Drawing.Image)
        Me.RechercheWeb_picto.Location = New System.Drawing.Point(330, 105)
        Me.RechercheWeb_picto.Name = "RechercheWeb_picto"
        Me.RechercheWeb_picto.Size = New System.Drawing.Size(25, 25)
        Me.RechercheWeb_picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.RechercheWeb_picto.TabIndex = 49
        Me.RechercheWeb_picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RechercheWeb_picto, "Utiliser Google Map pour déterminer les coordonnées géographiques.")
        '
        'Help_DonneesGeo_Picto
        '
        Me.Help_DonneesGeo_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_DonneesGeo_Picto.Image = CType(resources.GetObject("Help_DonneesGeo_Picto.Image"), System.Drawing.Image)
        Me.Help_DonneesGeo_Picto.Location = New System.Drawing.Point(337, 24)
        Me.Help_DonneesGeo_Picto.Name = "Help_DonneesGeo_Picto"
        Me.Help_DonneesGeo_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_DonneesGeo_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_DonneesGeo_Picto.TabIndex = 9
        Me.Help_DonneesGeo_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_DonneesGeo_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'StationMeteo
        '
        Me.StationMeteo.FormattingEnabled = True
        Me.StationMeteo.Location = New System.Drawing.Point(124, 24)
        Me.StationMeteo.Name = "StationMeteo"
        Me.StationMeteo.Size = New System.Drawing.Size(200, 23)
        Me.StationMeteo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.StationMeteo, "Choisir la station météorologique la plus proche du site concerné")
        '
        'Help_CapteursSolaires_Picto
        '
        Me.Help_CapteursSolaires_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_CapteursSolaires_Picto.Image = CType(resources.GetObject("Help_CapteursSolaires_Picto.Image"), System.Drawing.Image)
        Me.Help_CapteursSolaires_Picto.Location = New System.Drawing.Point(517, 18)
        Me.Help_CapteursSolaires_Picto.Name = "Help_CapteursSolaires_Picto"
        Me.Help_CapteursSolaires_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_CapteursSolaires_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_CapteursSolaires_Picto.TabIndex = 40
        Me.Help_CapteursSolaires_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_CapteursSolaires_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Matlab_Picto
        '
        Me.Help_Matlab_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Matlab_Picto.Image = CType(resources.GetObject("Help_Matlab_Picto.Image"), System.Drawing.Image)
        Me.Help_Matlab_Picto.Location = New System.Drawing.Point(226, 42)
        Me.Help_Matlab_Picto.Name = "Help_Matlab_Picto"
        Me.Help_Matlab_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Matlab_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Matlab_Picto.TabIndex = 39
        Me.Help_Matlab_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Matlab_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Rapport_Picto
        '
        Me.Help_Rapport_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Rapport_Picto.Image = CType(resources.GetObject("Help_Rapport_Picto.Image"), System.Drawing.Image)
        Me.Help_Rapport_Picto.Location = New System.Drawing.Point(244, 42)
        Me.Help_Rapport_Picto.Name = "Help_Rapport_Picto"
        Me.Help_Rapport_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Rapport_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Rapport_Picto.TabIndex = 40
        Me.Help_Rapport_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Rapport_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Picto_Bilan
        '
        Me.Help_Picto_Bilan.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Picto_Bilan.Image = CType(resources.GetObject("Help_Picto_Bilan.Image"), System.Drawing.Image)
        Me.Help_Picto_Bilan.Location = New System.Drawing.Point(9, 30)
        Me.Help_Picto_Bilan.Name = "Help_Picto_Bilan"
        Me.Help_Picto_Bilan.Size = New System.Drawing.Size(25, 25)
        Me.Help_Picto_Bilan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Picto_Bilan.TabIndex = 57
        Me.Help_Picto_Bilan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Picto_Bilan, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Picto_Environnement
        '
        Me.Help_Picto_Environnement.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Picto_Environnement.Image = CType(resources.GetObject("Help_Picto_Environnement.Image"), System.Drawing.Image)
        Me.Help_Picto_Environnement.Location = New System.Drawing.Point(9, 21)
        Me.Help_Picto_Environnement.Name = "Help_Picto_Environnement"
        Me.Help_Picto_Environnement.Size = New System.Drawing.Size(25, 25)
        Me.Help_Picto_Environnement.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Picto_Environnement.TabIndex = 58
        Me.Help_Picto_Environnement.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Picto_Environnement, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'ReseauTdepFixeC
        '
        Me.ReseauTdepFixeC.BackColor = System.Drawing.Color.White
        Me.ReseauTdepFixeC.Location = New System.Drawing.Point(226, 18)
        Me.ReseauTdepFixeC.Name = "ReseauTdepFixeC"
        Me.ReseauTdepFixeC.Size = New System.Drawing.Size(50, 20)
        Me.ReseauTdepFixeC.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.ReseauTdepFixeC, "Ceci est la température fixe de départ réseau pendant la période de chauffe")
        '
        'ReseauTdepFixe
        '
        Me.ReseauTdepFixe.BackColor = System.Drawing.Color.White
        Me.ReseauTdepFixe.Location = New System.Drawing.Point(226, 48)
        Me.ReseauTdepFixe.Name = "ReseauTdepFixe"
        Me.ReseauTdepFixe.Size = New System.Drawing.Size(50, 20)
        Me.ReseauTdepFixe.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.ReseauTdepFixe, "Ceci est la température fixe de départ réseau hors période de chauffe")
        '
        'Global2
        '
        Me.Global2.BackColor = System.Drawing.Color.White
        Me.Global2.Location = New System.Drawing.Point(104, 92)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()

    End Sub

End Class
