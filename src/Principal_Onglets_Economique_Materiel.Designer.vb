Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Label3.TabIndex = 0
        Label3.Text = "Adresse :"
        Adresse1.BackColor = System.Drawing.Color.White
        Adresse1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Adresse1.Location = New System.Drawing.Point(124, 49)
        Adresse1.Name = "Adresse1"
        Adresse1.Size = New System.Drawing.Size(200, 23)
        Adresse1.TabIndex = 2
        Adresse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ville.BackColor = System.Drawing.Color.White
        Ville.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ville.Location = New System.Drawing.Point(124, 106)
        Ville.Name = "Ville"
        Ville.Size = New System.Drawing.Size(200, 23)
        Ville.TabIndex = 4
        Ville.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(6, 109)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(38, 15)
        Label8.TabIndex = 0
        Label8.Text = "Ville :"
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.Location = New System.Drawing.Point(6, 27)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(91, 15)
        Label1.TabIndex = 0
        Label1.Text = "Nom du projet :"
        Me.Infogen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Infogen.Controls.Add(Me.TabPage_InfoGéné)
        Me.Infogen.Controls.Add(Me.TabPage_économique)
        Me.Infogen.Controls.Add(Me.TabPage_Config)
        Me.Infogen.Controls.Add(Me.TabPage_réseau)
        Me.Infogen.Controls.Add(Me.TabPage_Resultats)
        Me.Infogen.Controls.Add(Me.TabPage_Matériel)
        Me.Infogen.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infogen.ItemSize = New System.Drawing.Size(96, 22)
        Me.Infogen.Location = New System.Drawing.Point(4, 27)
        Me.Infogen.Multiline = True
        Me.Infogen.Name = "Infogen"
        Me.Infogen.SelectedIndex = 0
        Me.Infogen.Size = New System.Drawing.Size(1260, 697)
        Me.Infogen.TabIndex = 1
        TabPage_économique.Controls.Add(Me.GroupBox57)
        TabPage_économique.Controls.Add(Me.GroupBox56)
        TabPage_économique.Controls.Add(Me.GroupBox55)
        TabPage_économique.Location = New System.Drawing.Point(4, 26)
        TabPage_économique.Name = "TabPage_économique"
        TabPage_économique.Padding = New System.Windows.Forms.Padding(3)
        TabPage_économique.Size = New System.Drawing.Size(1252, 667)
        TabPage_économique.TabIndex = 5
        TabPage_économique.Text = "Données économiques"
        TabPage_économique.UseVisualStyleBackColor = True
        GroupBox57.Controls.Add(Me.GroupBox54)
        GroupBox57.Controls.Add(Me.GroupBox52)
        GroupBox57.Controls.Add(Me.GroupBox9)
        GroupBox57.Controls.Add(Me.GroupBox53)
        GroupBox57.Controls.Add(Me.GroupBox51)
        GroupBox57.Location = New System.Drawing.Point(4, 6)
        GroupBox57.Name = "GroupBox57"
        GroupBox57.Size = New System.Drawing.Size(448, 655)
        GroupBox57.TabIndex = 15
        GroupBox57.TabStop = False
        GroupBox54.Controls.Add(Me.Label56)
        GroupBox54.Controls.Add(Me.ECO_DureeAnalyseEco)
        GroupBox54.Location = New System.Drawing.Point(6, 12)
        GroupBox54.Name = "GroupBox54"
        GroupBox54.Size = New System.Drawing.Size(436, 49)
        GroupBox54.TabIndex = 13
        GroupBox54.TabStop = False
        GroupBox54.Text = "Analyse économique"
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(119, 20)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(221, 14)
        Label56.TabIndex = 2
        Label56.Text = "Durée de l'analyse économique [ans] : "
        ECO_DureeAnalyseEco.Location = New System.Drawing.Point(342, 16)
        ECO_DureeAnalyseEco.Name = "ECO_DureeAnalyseEco"
        ECO_DureeAnalyseEco.Size = New System.Drawing.Size(88, 22)
        ECO_DureeAnalyseEco.TabIndex = 25
        GroupBox52.Controls.Add(Me.ECO_TauxActualisation)
        GroupBox52.Controls.Add(Me.ECO_AugmPrixElec)
        GroupBox52.Controls.Add(Me.ECO_AugmPrixEnergie1)
        GroupBox52.Controls.Add(Me.ECO_AugmPrixEnergie2)
        GroupBox52.Controls.Add(Me.ECO_AugmPrixMO)
        GroupBox52.Controls.Add(Me.Label177)
        GroupBox52.Controls.Add(Me.Label176)
        GroupBox52.Controls.Add(Me.Label175)
        GroupBox52.Controls.Add(Me.Label174)
        GroupBox52.Controls.Add(Me.Label172)
        GroupBox52.Location = New System.Drawing.Point(6, 479)
        GroupBox52.Name = "GroupBox52"
        GroupBox52.Size = New System.Drawing.Size(436, 170)
        GroupBox52.TabIndex = 1
        GroupBox52.TabStop = False
        GroupBox52.Text = "Evolution des données économiques"
        ECO_TauxActualisation.Location = New System.Drawing.Point(342, 21)
        ECO_TauxActualisation.Name = "ECO_TauxActualisation"
        ECO_TauxActualisation.Size = New System.Drawing.Size(88, 22)
        ECO_TauxActualisation.TabIndex = 17
        ECO_AugmPrixElec.Location = New System.Drawing.Point(342, 49)
        ECO_AugmPrixElec.Name = "ECO_AugmPrixElec"
        ECO_AugmPrixElec.Size = New System.Drawing.Size(88, 22)
        ECO_AugmPrixElec.TabIndex = 18
        ECO_AugmPrixEnergie1.Location = New System.Drawing.Point(342, 77)
        ECO_AugmPrixEnergie1.Name = "ECO_AugmPrixEnergie1"
        ECO_AugmPrixEnergie1.Size = New System.Drawing.Size(88, 22)
        ECO_AugmPrixEnergie1.TabIndex = 17
        ECO_AugmPrixEnergie2.Location = New System.Drawing.Point(342, 105)
        ECO_AugmPrixEnergie2.Name = "ECO_AugmPrixEnergie2"
        ECO_AugmPrixEnergie2.Size = New System.Drawing.Size(88, 22)
        ECO_AugmPrixEnergie2.TabIndex = 16
        ECO_AugmPrixMO.Location = New System.Drawing.Point(342, 133)
        ECO_AugmPrixMO.Name = "ECO_AugmPrixMO"
        ECO_AugmPrixMO.Size = New System.Drawing.Size(88, 22)
        ECO_AugmPrixMO.TabIndex = 13
        Label177.AutoSize = True
        Label177.Location = New System.Drawing.Point(71, 53)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(269, 14)
        Label177.TabIndex = 15
        Label177.Text = "Augmentation du prix de l'électricité [% par an] :"
        Label176.AutoSize = True
        Label176.Location = New System.Drawing.Point(75, 81)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(265, 14)
        Label176.TabIndex = 14
        Label176.Text = "Augmentation du prix de l'énergie 1 [% par an] :"
        Label175.AutoSize = True
        Label175.Location = New System.Drawing.Point(75, 109)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(265, 14)
        Label175.TabIndex = 13
        Label175.Text = "Augmentation du prix de l'énergie 2 [% par an] :"
        Label174.AutoSize = True
        Label174.Location = New System.Drawing.Point(66, 137)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(274, 14)
        Label174.TabIndex = 12
        Label174.Text = "Augmentation annuelle des prix - MO [% par an] :"
        Label172.AutoSize = True
        Label172.Location = New System.Drawing.Point(160, 25)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(180, 14)
        Label172.TabIndex = 10
        Label172.Text = "Taux d'actualisation [% par an] :"
        GroupBox9.Controls.Add(Me.ECO_CoutStockageUnitaire)
        GroupBox9.Controls.Add(Me.ECO_CoutSolaireUnitaire)
        GroupBox9.Controls.Add(Me.Label180)
        GroupBox9.Controls.Add(Me.Label47)
        GroupBox9.Location = New System.Drawing.Point(6, 112)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(436, 87)
        GroupBox9.TabIndex = 0
        GroupBox9.TabStop = False
        GroupBox9.Text = "Investissement"
        ECO_CoutStockageUnitaire.Location = New System.Drawing.Point(342, 49)
        ECO_CoutStockageUnitaire.Name = "ECO_CoutStockageUnitaire"
        ECO_CoutStockageUnitaire.Size = New System.Drawing.Size(88, 22)
        ECO_CoutStockageUnitaire.TabIndex = 3
        ECO_CoutSolaireUnitaire.Location = New System.Drawing.Point(342, 21)
        ECO_CoutSolaireUnitaire.Name = "ECO_CoutSolaireUnitaire"
        ECO_CoutSolaireUnitaire.Size = New System.Drawing.Size(88, 22)
        ECO_CoutSolaireUnitaire.TabIndex = 2
        Label180.AutoSize = True
        Label180.Location = New System.Drawing.Point(151, 53)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(189, 14)
        Label180.TabIndex = 1
        Label180.Text = "Coût stockage unitaire [€ HT/m3] :"
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(112, 25)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(228, 14)
        Label47.TabIndex = 0
        Label47.Text = "Coût centrale solaire unitaire [€ HT/m2] :"
        GroupBox53.Controls.Add(Me.ECO_PrixElec)
        GroupBox53.Controls.Add(Me.ECO_PrixEnergie1)
        GroupBox53.Controls.Add(Me.ECO_PrixEnergie2)
        GroupBox53.Controls.Add(Me.Label179)
        GroupBox53.Controls.Add(Me.Label178)
        GroupBox53.Controls.Add(Me.Label173)
        GroupBox53.Location = New System.Drawing.Point(6, 358)
        GroupBox53.Name = "GroupBox53"
        GroupBox53.Size = New System.Drawing.Size(436, 115)
        GroupBox53.TabIndex = 12
        GroupBox53.TabStop = False
        GroupBox53.Text = "Coûts des énergies"
        ECO_PrixElec.Location = New System.Drawing.Point(342, 21)
        ECO_PrixElec.Name = "ECO_PrixElec"
        ECO_PrixElec.Size = New System.Drawing.Size(88, 22)
        ECO_PrixElec.TabIndex = 21
        ECO_PrixEnergie1.Location = New System.Drawing.Point(342, 49)
        ECO_PrixEnergie1.Name = "ECO_PrixEnergie1"
        ECO_PrixEnergie1.Size = New System.Drawing.Size(88, 22)
        ECO_PrixEnergie1.TabIndex = 20
        ECO_PrixEnergie2.Location = New System.Drawing.Point(342, 77)
        ECO_PrixEnergie2.Name = "ECO_PrixEnergie2"
        ECO_PrixEnergie2.Size = New System.Drawing.Size(88, 22)
        ECO_PrixEnergie2.TabIndex = 19
        Label179.AutoSize = True
        Label179.Location = New System.Drawing.Point(140, 81)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(200, 14)
        Label179.TabIndex = 13
        Label179.Text = "Coût de l'énergie 2 [€ HT/MWh PCI] :"
        Label178.AutoSize = True
        Label178.Location = New System.Drawing.Point(145, 53)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(195, 14)
        Label178.TabIndex = 12
        Label178.Text = "Prix de l'énergie 1 [€ HT/MWh PCI] :"
        Label173.AutoSize = True
        Label173.Location = New System.Drawing.Point(160, 25)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(180, 14)
        Label173.TabIndex = 11
        Label173.Text = "Prix de l'électricité [€ HT/MWh] :"
        GroupBox51.Controls.Add(Me.ECO_FraisGestionAssu)
        GroupBox51.Controls.Add(Me.ECO_LocTerrain)
        GroupBox51.Controls.Add(Me.ECO_EntretienRenouv)
        GroupBox51.Controls.Add(Me.ECO_ConsoElec)
        GroupBox51.Controls.Add(Me.Label171)
        GroupBox51.Controls.Add(Me.Label170)
        GroupBox51.Controls.Add(Me.Label169)
        GroupBox51.Controls.Add(Me.Label168)
        GroupBox51.Location = New System.Drawing.Point(6, 205)
        GroupBox51.Name = "GroupBox51"
        GroupBox51.Size = New System.Drawing.Size(436, 147)
        GroupBox51.TabIndex = 1
        GroupBox51.TabStop = False
        GroupBox51.Text = "Charges d'exploitation annuelles"
        ECO_FraisGestionAssu.Location = New System.Drawing.Point(342, 109)
        ECO_FraisGestionAssu.Name = "ECO_FraisGestionAssu"
        ECO_FraisGestionAssu.Size = New System.Drawing.Size(88, 22)
        ECO_FraisGestionAssu.TabIndex = 12
        ECO_LocTerrain.Location = New System.Drawing.Point(342, 81)
        ECO_LocTerrain.Name = "ECO_LocTerrain"
        ECO_LocTerrain.Size = New System.Drawing.Size(88, 22)
        ECO_LocTerrain.TabIndex = 11
        ECO_EntretienRenouv.Location = New System.Drawing.Point(342, 53)
        ECO_EntretienRenouv.Name = "ECO_EntretienRenouv"
        ECO_EntretienRenouv.Size = New System.Drawing.Size(88, 22)
        ECO_EntretienRenouv.TabIndex = 10
        ECO_ConsoElec.Location = New System.Drawing.Point(342, 25)
        ECO_ConsoElec.Name = "ECO_ConsoElec"
        ECO_ConsoElec.Size = New System.Drawing.Size(88, 22)
        ECO_ConsoElec.TabIndex = 4
        Label171.AutoSize = True
        Label171.Location = New System.Drawing.Point(48, 57)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(292, 14)
        Label171.TabIndex = 9
        Label171.Text = "Entretien - Renouvellement [% de l'investissement] :"
        Label170.AutoSize = True
        Label170.Location = New System.Drawing.Point(173, 85)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(167, 14)
        Label170.TabIndex = 8
        Label170.Text = "Location de terrain [€ HT/an] :"
        Label169.AutoSize = True
        Label169.Location = New System.Drawing.Point(38, 113)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(302, 14)
        Label169.TabIndex = 7
        Label169.Text = "Frais de gestion - Assurances [% de l'investissement] :"
        Label168.AutoSize = True
        Label168.Location = New System.Drawing.Point(24, 29)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(316, 14)
        Label168.TabIndex = 6
        Label168.Text = "Consommation d'électricité [% de la production solaire] :"
        GroupBox56.Controls.Add(Me.GroupBox50)
        GroupBox56.Location = New System.Drawing.Point(458, 509)
        GroupBox56.Name = "GroupBox56"
        GroupBox56.Size = New System.Drawing.Size(786, 152)
        GroupBox56.TabIndex = 16
        GroupBox56.TabStop = False
        GroupBox50.Controls.Add(Me.ECO_TauxAideStockage)
        GroupBox50.Controls.Add(Me.ECO_TauxEmprunt)
        GroupBox50.Controls.Add(Me.ECO_FondPropre)
        GroupBox50.Controls.Add(Me.ECO_TauxAideCentraleSolaire)
        GroupBox50.Controls.Add(Me.Label49)
        GroupBox50.Controls.Add(Me.Label165)
        GroupBox50.Controls.Add(Me.Label166)
        GroupBox50.Controls.Add(Me.Label167)
        GroupBox50.Location = New System.Drawing.Point(200, 11)
        GroupBox50.Name = "GroupBox50"
        GroupBox50.Size = New System.Drawing.Size(341, 128)
        GroupBox50.TabIndex = 1
        GroupBox50.TabStop = False
        GroupBox50.Text = "Financement"
        ECO_TauxAideStockage.Location = New System.Drawing.Point(248, 44)
        ECO_TauxAideStockage.Name = "ECO_TauxAideStockage"
        ECO_TauxAideStockage.Size = New System.Drawing.Size(88, 22)
        ECO_TauxAideStockage.TabIndex = 26
        ECO_TauxEmprunt.Location = New System.Drawing.Point(248, 100)
        ECO_TauxEmprunt.Name = "ECO_TauxEmprunt"
        ECO_TauxEmprunt.Size = New System.Drawing.Size(88, 22)
        ECO_TauxEmprunt.TabIndex = 24
        ECO_FondPropre.Location = New System.Drawing.Point(248, 72)
        ECO_FondPropre.Name = "ECO_FondPropre"
        ECO_FondPropre.Size = New System.Drawing.Size(88, 22)
        ECO_FondPropre.TabIndex = 23
        ECO_TauxAideCentraleSolaire.Location = New System.Drawing.Point(248, 16)
        ECO_TauxAideCentraleSolaire.Name = "ECO_TauxAideCentraleSolaire"
        ECO_TauxAideCentraleSolaire.Size = New System.Drawing.Size(88, 22)
        ECO_TauxAideCentraleSolaire.TabIndex = 22
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(130, 104)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(116, 14)
        Label49.TabIndex = 1
        Label49.Text = "Taux d'emprunt [%] :"
        Label165.AutoSize = True
        Label165.Location = New System.Drawing.Point(133, 76)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(113, 14)
        Label165.TabIndex = 3
        Label165.Text = "Fond propre [€ HT] :"
        Label166.AutoSize = True
        Label166.Location = New System.Drawing.Point(100, 48)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(146, 14)
        Label166.TabIndex = 4
        Label166.Text = "Taux d'aide stockage [%] :"
        Label167.AutoSize = True
        Label167.Location = New System.Drawing.Point(61, 20)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(185, 14)
        Label167.TabIndex = 5
        Label167.Text = "Taux d'aide centrale solaire [%] :"
        GroupBox55.Controls.Add(Me.ChartEco)
        GroupBox55.Location = New System.Drawing.Point(458, 6)
        GroupBox55.Name = "GroupBox55"
        GroupBox55.Size = New System.Drawing.Size(786, 504)
        GroupBox55.TabIndex = 15
        GroupBox55.TabStop = False
        ChartArea3.Name = "ChartArea1"
        Me.ChartEco.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Name = "Legend1"
        Me.ChartEco.Legends.Add(Legend3)
        Me.ChartEco.Location = New System.Drawing.Point(200, 61)
        Me.ChartEco.Name = "ChartEco"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        DataPoint1.Label = "Investissement centrale solaire"
        DataPoint2.Label = "Investissement stockage"
        DataPoint3.Label = "Subvention centrale solaire"
        DataPoint4.Label = "Subvention stockage"
        Series3.Points.Add(DataPoint1)
        Series3.Points.Add(DataPoint2)
        Series3.Points.Add(DataPoint3)
        Series3.Points.Add(DataPoint4)
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Single
        Me.ChartEco.Series.Add(Series3)
        Me.ChartEco.Size = New System.Drawing.Size(540, 336)
        Me.ChartEco.TabIndex = 14
        Me.ChartEco.Text = "ChartEco"
        Title3.Name = "Répartition des coûts"
        Me.ChartEco.Titles.Add(Title3)
        TabPage_Matériel.BackColor = System.Drawing.Color.White
        TabPage_Matériel.Controls.Add(Me.TabBallons)
        TabPage_Matériel.Location = New System.Drawing.Point(4, 26)
        TabPage_Matériel.Name = "TabPage_Matériel"
        TabPage_Matériel.RightToLeft = System.Windows.Forms.RightToLeft.No
        TabPage_Matériel.Size = New System.Drawing.Size(1252, 667)
        TabPage_Matériel.TabIndex = 4
        TabPage_Matériel.Text = "Gestion Matériels"
        TabBallons.Controls.Add(Me.TabCapteurs)
        TabBallons.Controls.Add(Me.TabBallonStockage)
        TabBallons.Location = New System.Drawing.Point(23, 22)
        TabBallons.Multiline = True
        TabBallons.Name = "TabBallons"
        TabBallons.SelectedIndex = 0
        TabBallons.Size = New System.Drawing.Size(1209, 627)
        TabBallons.TabIndex = 0
        TabCapteurs.BackColor = System.Drawing.Color.White
        TabCapteurs.Controls.Add(Me.GroupBox13)
        TabCapteurs.Controls.Add(Me.GraphRendementCapteur)
        TabCapteurs.Controls.Add(Me.GroupBox10)
        TabCapteurs.Controls.Add(Me.ComboCapteur)
        TabCapteurs.Controls.Add(Me.WebBrowserCapteur)
        TabCapteurs.Location = New System.Drawing.Point(4, 23)
        TabCapteurs.Name = "TabCapteurs"
        TabCapteurs.Padding = New System.Windows.Forms.Padding(3)
        TabCapteurs.Size = New System.Drawing.Size(1201, 600)
        TabCapteurs.TabIndex = 0
        TabCapteurs.Text = "Capteurs Solaires"
        GroupBox13.Controls.Add(Me.RadioButtonAvisTechnique)
        GroupBox13.Controls.Add(Me.RadioButtonKeymark)
        GroupBox13.Controls.Add(Me.RadioButtonPerformance)
        GroupBox13.Location = New System.Drawing.Point(353, 6)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(842, 43)
        GroupBox13.TabIndex = 7
        GroupBox13.TabStop = False
        GroupBox13.Text = "Affichage"
        RadioButtonAvisTechnique.AutoSize = True
        RadioButtonAvisTechnique.Location = New System.Drawing.Point(577, 19)
        RadioButtonAvisTechnique.Name = "RadioButtonAvisTechnique"
        RadioButtonAvisTechnique.Size = New System.Drawing.Size(253, 18)
        RadioButtonAvisTechnique.TabIndex = 2
        RadioButtonAvisTechnique.Text = "Visualisation Site Internet Avis Technique"
        RadioButtonAvisTechnique.UseVisualStyleBackColor = True
        RadioButtonKeymark.AutoSize = True
        RadioButtonKeymark.Location = New System.Drawing.Point(315, 19)
        RadioButtonKeymark.Name = "RadioButtonKeymark"
        RadioButtonKeymark.Size = New System.Drawing.Size(217, 18)
        RadioButtonKeymark.TabIndex = 1
        RadioButtonKeymark.Text = "Visualisation Site Internet Keymark"
        RadioButtonKeymark.UseVisualStyleBackColor = True
        RadioButtonPerformance.AutoSize = True
        RadioButtonPerformance.Checked = True
        RadioButtonPerformance.Location = New System.Drawing.Point(27, 19)
        RadioButtonPerformance.Name = "RadioButtonPerformance"
        RadioButtonPerformance.Size = New System.Drawing.Size(230, 18)
        RadioButtonPerformance.TabIndex = 0
        RadioButtonPerformance.TabStop = True
        RadioButtonPerformance.Text = "Visualisation Graphique Performance"
        RadioButtonPerformance.UseVisualStyleBackColor = True
        ChartArea4.AxisX.Crossing = Double.MinValue
        ChartArea4.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea4.AxisX.Interval = 0.02R
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.LabelStyle.Interval = 0.02R
        ChartArea4.AxisX.MajorGrid.Interval = 0.05R
        ChartArea4.AxisX.MajorTickMark.Interval = 0.05R
        ChartArea4.AxisX.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisX.Maximum = 0.2R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisX.MinorGrid.Interval = 0.01R
        ChartArea4.AxisX.Title = "DeltaT/E (K.m²/W)"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.Interval = 200.0R
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        ChartArea4.AxisY.LabelStyle.Interval = 200.0R
        ChartArea4.AxisY.Title = "Puissance (W)"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.Name = "ChartArea1"
        Me.GraphRendementCapteur.ChartAreas.Add(ChartArea4)
        Me.GraphRendementCapteur.Location = New System.Drawing.Point(353, 65)
        Me.GraphRendementCapteur.Name = "GraphRendementCapteur"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Name = "Series1"
        Series4.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Single
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Single
        Me.GraphRendementCapteur.Series.Add(Series4)
        Me.GraphRendementCapteur.Size = New System.Drawing.Size(760, 529)
        Me.GraphRendementCapteur.TabIndex = 5
        Me.GraphRendementCapteur.Text = "Chart1"
        Title4.Alignment = System.Drawing.ContentAlignment.TopCenter
        Title4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.Text = "Puissance (W) sous une irradiation de 1000 W/m²"
        Title4.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        Me.GraphRendementCapteur.Titles.Add(Title4)
        GroupBox10.Controls.Add(Me.GroupBox20)
        GroupBox10.Controls.Add(Me.TextTypeCapteur)
        GroupBox10.Controls.Add(Me.Label77)
        GroupBox10.Controls.Add(Me.EnregistreCapteur)
        GroupBox10.Controls.Add(Me.EnregistreNouveauCapteur)
        GroupBox10.Controls.Add(Me.TextSE)
        GroupBox10.Controls.Add(Me.TextSHT)
        GroupBox10.Controls.Add(Me.TextModele)
        GroupBox10.Controls.Add(Me.TextFabricant)
        GroupBox10.Controls.Add(Me.GroupBox12)
        GroupBox10.Controls.Add(Me.GroupBox11)
        GroupBox10.Controls.Add(Me.Label60)
        GroupBox10.Controls.Add(Me.Label59)
        GroupBox10.Controls.Add(Me.Label58)
        GroupBox10.Controls.Add(Me.Label57)
        GroupBox10.Location = New System.Drawing.Point(15, 42)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(321, 551)
        GroupBox10.TabIndex = 4
        GroupBox10.TabStop = False
        GroupBox10.Text = "Caractéristiques du capteur :"
        GroupBox20.Controls.Add(Me.TextDateAvisTech)
        GroupBox20.Controls.Add(Me.TextAvisTechnique)
        GroupBox20.Controls.Add(Me.Label17)
        GroupBox20.Controls.Add(Me.Label25)
        GroupBox20.Location = New System.Drawing.Point(6, 390)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Size = New System.Drawing.Size(309, 75)
        GroupBox20.TabIndex = 21
        GroupBox20.TabStop = False
        GroupBox20.Text = "Avis Technique CSTB"
        TextDateAvisTech.Location = New System.Drawing.Point(179, 47)
        TextDateAvisTech.Name = "TextDateAvisTech"
        TextDateAvisTech.Size = New System.Drawing.Size(105, 22)
        TextDateAvisTech.TabIndex = 20
        TextAvisTechnique.Location = New System.Drawing.Point(179, 20)
        TextAvisTechnique.Name = "TextAvisTechnique"
        TextAvisTechnique.Size = New System.Drawing.Size(105, 22)
        TextAvisTechnique.TabIndex = 19
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(10, 23)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(140, 14)
        Label17.TabIndex = 4
        Label17.Text = "Numéro Avis Technique :"
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(10, 50)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(123, 14)
        Label25.TabIndex = 5
        Label25.Text = "Date Avis Technique :"
        TextTypeCapteur.Location = New System.Drawing.Point(125, 127)
        TextTypeCapteur.Name = "TextTypeCapteur"
        TextTypeCapteur.Size = New System.Drawing.Size(190, 22)
        TextTypeCapteur.TabIndex = 15
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(16, 130)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(98, 14)
        Label77.TabIndex = 14
        Label77.Text = "Type de capteur :"
        EnregistreCapteur.BackColor = System.Drawing.Color.Gainsboro
        EnregistreCapteur.Location = New System.Drawing.Point(165, 471)
        EnregistreCapteur.Name = "EnregistreCapteur"
        EnregistreCapteur.Size = New System.Drawing.Size(150, 74)
        EnregistreCapteur.TabIndex = 6
        EnregistreCapteur.Text = "Enregistre les modifications du capteur"
        EnregistreCapteur.UseVisualStyleBackColor = False
        EnregistreNouveauCapteur.BackColor = System.Drawing.Color.Gainsboro
        EnregistreNouveauCapteur.Location = New System.Drawing.Point(9, 471)
        EnregistreNouveauCapteur.Name = "EnregistreNouveauCapteur"
        EnregistreNouveauCapteur.Size = New System.Drawing.Size(150, 74)
        EnregistreNouveauCapteur.TabIndex = 7
        EnregistreNouveauCapteur.Text = "Enregistre les modifications du capteur en tant que nouveau capteur"
        EnregistreNouveauCapteur.UseVisualStyleBackColor = False
        TextSE.Location = New System.Drawing.Point(180, 100)
        TextSE.Name = "TextSE"
        TextSE.Size = New System.Drawing.Size(58, 22)
        TextSE.TabIndex = 13
        TextSHT.Location = New System.Drawing.Point(180, 73)
        TextSHT.Name = "TextSHT"
        TextSHT.Size = New System.Drawing.Size(58, 22)
        TextSHT.TabIndex = 12
        TextModele.Location = New System.Drawing.Point(125, 46)
        TextModele.Name = "TextModele"
        TextModele.Size = New System.Drawing.Size(190, 22)
        TextModele.TabIndex = 11
        TextFabricant.Location = New System.Drawing.Point(125, 19)
        TextFabricant.Name = "TextFabricant"
        TextFabricant.Size = New System.Drawing.Size(190, 22)
        TextFabricant.TabIndex = 10
        GroupBox12.Controls.Add(Me.TextDateCertif)
        GroupBox12.Controls.Add(Me.TextCertifKeymark)
        GroupBox12.Controls.Add(Me.Label81)
        GroupBox12.Controls.Add(Me.Label84)
        GroupBox12.Location = New System.Drawing.Point(6, 315)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(309, 75)
        GroupBox12.TabIndex = 9
        GroupBox12.TabStop = False
        GroupBox12.Text = "Solar Keymark"
        TextDateCertif.Location = New System.Drawing.Point(179, 47)
        TextDateCertif.Name = "TextDateCertif"
        TextDateCertif.Size = New System.Drawing.Size(105, 22)
        TextDateCertif.TabIndex = 20
        TextCertifKeymark.Location = New System.Drawing.Point(179, 20)
        TextCertifKeymark.Name = "TextCertifKeymark"
        TextCertifKeymark.Size = New System.Drawing.Size(105, 22)
        TextCertifKeymark.TabIndex = 19
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(10, 23)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(107, 14)
        Label81.TabIndex = 4
        Label81.Text = "Certificat Keymark :"
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(10, 50)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(88, 14)
        Label84.TabIndex = 5
        Label84.Text = "Date Certificat :"
        GroupBox11.Controls.Add(Me.TextB0)
        GroupBox11.Controls.Add(Me.TextC)
        GroupBox11.Controls.Add(Me.TextA2)
        GroupBox11.Controls.Add(Me.TextA1)
        GroupBox11.Controls.Add(Me.TextEta0)
        GroupBox11.Controls.Add(Me.Label75)
        GroupBox11.Controls.Add(Me.Label64)
        GroupBox11.Controls.Add(Me.Label61)
        GroupBox11.Controls.Add(Me.Label63)
        GroupBox11.Controls.Add(Me.Label62)
        GroupBox11.Location = New System.Drawing.Point(6, 152)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(309, 163)
        GroupBox11.TabIndex = 7
        GroupBox11.TabStop = False
        GroupBox11.Text = "Coefficient de performances (relatif à la Surface d'Entrée)"
        TextB0.Location = New System.Drawing.Point(226, 135)
        TextB0.Name = "TextB0"
        TextB0.Size = New System.Drawing.Size(58, 22)
        TextB0.TabIndex = 18
        TextC.Location = New System.Drawing.Point(226, 108)
        TextC.Name = "TextC"
        TextC.Size = New System.Drawing.Size(58, 22)
        TextC.TabIndex = 17
        TextA2.Location = New System.Drawing.Point(226, 81)
        TextA2.Name = "TextA2"
        TextA2.Size = New System.Drawing.Size(58, 22)
        TextA2.TabIndex = 16
        TextA1.Location = New System.Drawing.Point(226, 54)
        TextA1.Name = "TextA1"
        TextA1.Size = New System.Drawing.Size(58, 22)
        TextA1.TabIndex = 15
        TextEta0.Location = New System.Drawing.Point(226, 27)
        TextEta0.Name = "TextEta0"
        TextEta0.Size = New System.Drawing.Size(58, 22)
        TextEta0.TabIndex = 14
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(10, 138)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(86, 14)
        Label75.TabIndex = 8
        Label75.Text = "Coefficient b0 :"
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(10, 111)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(128, 14)
        Label64.TabIndex = 7
        Label64.Text = "Coefficient C (kJ/m².K) :"
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(10, 30)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(115, 14)
        Label61.TabIndex = 4
        Label61.Text = "Coefficient optique :"
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(10, 84)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(140, 14)
        Label63.TabIndex = 6
        Label63.Text = "Coefficient a2 (W/m².K²) :"
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(10, 57)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(136, 14)
        Label62.TabIndex = 5
        Label62.Text = "Coefficient a1 (W/m².K) :"
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(16, 103)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(116, 14)
        Label60.TabIndex = 3
        Label60.Text = "Surface Entrée (m²) :"
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(16, 76)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(132, 14)
        Label59.TabIndex = 2
        Label59.Text = "Surface Hors Tout (m²) :"
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(16, 49)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(55, 14)
        Label58.TabIndex = 1
        Label58.Text = "Modèle :"
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(16, 22)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(64, 14)
        Label57.TabIndex = 0
        Label57.Text = "Fabricant :"
        ComboCapteur.FormattingEnabled = True
        ComboCapteur.Location = New System.Drawing.Point(15, 15)
        ComboCapteur.Name = "ComboCapteur"
        ComboCapteur.Size = New System.Drawing.Size(321, 22)
        ComboCapteur.TabIndex = 2
        WebBrowserCapteur.Location = New System.Drawing.Point(353, 62)
        WebBrowserCapteur.MinimumSize = New System.Drawing.Size(20, 20)
        WebBrowserCapteur.Name = "WebBrowserCapteur"
        WebBrowserCapteur.Size = New System.Drawing.Size(832, 532)
        WebBrowserCapteur.TabIndex = 6
        WebBrowserCapteur.Url = New System.Uri("", System.UriKind.Relative)
        TabBallonStockage.BackColor = System.Drawing.Color.White
        TabBallonStockage.Controls.Add(Me.GroupBox26)
        TabBallonStockage.Controls.Add(Me.GroupBox25)
        TabBallonStockage.Controls.Add(Me.GroupBox15)
        TabBallonStockage.Controls.Add(Me.ComboBallon)
        TabBallonStockage.Location = New System.Drawing.Point(4, 23)
        TabBallonStockage.Name = "TabBallonStockage"
        TabBallonStockage.Padding = New System.Windows.Forms.Padding(3)
        TabBallonStockage.Size = New System.Drawing.Size(1201, 600)
        TabBallonStockage.TabIndex = 1
        TabBallonStockage.Text = "Ballons de Stockage"
        GroupBox26.Controls.Add(Me.ImageBallon)
        GroupBox26.Location = New System.Drawing.Point(825, 250)
        GroupBox26.Name = "GroupBox26"
        GroupBox26.Size = New System.Drawing.Size(370, 343)
        GroupBox26.TabIndex = 15
        GroupBox26.TabStop = False
        GroupBox26.Text = "Géométrie"
        ImageBallon.Image = Global.OcaSim.My.Resources.Resources.Image1
        ImageBallon.InitialImage = Global.OcaSim.My.Resources.Resources.Image1
        ImageBallon.Location = New System.Drawing.Point(9, 20)
        ImageBallon.Name = "ImageBallon"
        ImageBallon.Size = New System.Drawing.Size(355, 317)
        ImageBallon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        ImageBallon.TabIndex = 0
        ImageBallon.TabStop = False
        GroupBox25.Controls.Add(Me.Label100)
        GroupBox25.Location = New System.Drawing.Point(825, 8)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(370, 229)
        GroupBox25.TabIndex = 14
        GroupBox25.TabStop = False
        GroupBox25.Text = "Pertes Thermiques : UA, CE, CR ?"
        Label100.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.Location = New System.Drawing.Point(6, 18)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(358, 209)
        Label100.TabIndex = 12
        Label100.Text = resources.GetString("Label100.Text")
        GroupBox15.Controls.Add(Me.GroupBox21)
        GroupBox15.Controls.Add(Me.GroupBox19)
        GroupBox15.Controls.Add(Me.GroupBox14)
        GroupBox15.Controls.Add(Me.EnregistreBallon)
        GroupBox15.Controls.Add(Me.EnregistreNouveauBallon)
        GroupBox15.Controls.Add(Me.GroupBox16)
        GroupBox15.Controls.Add(Me.GroupBox17)
        GroupBox15.Location = New System.Drawing.Point(15, 43)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New System.Drawing.Size(804, 551)
        GroupBox15.TabIndex = 9
        GroupBox15.TabStop = False
        GroupBox15.Text = "Caractéristiques du ballon de stockage :"
        GroupBox21.Controls.Add(Me.Label79)
        GroupBox21.Controls.Add(Me.Text_TCons_App)
        GroupBox21.Controls.Add(Me.GroupBox_AppointPAC)
        GroupBox21.Controls.Add(Me.GroupBox_AppointElec)
        GroupBox21.Controls.Add(Me.Radio_AppointPAC)
        GroupBox21.Controls.Add(Me.GroupBox_AppointHydrau)
        GroupBox21.Controls.Add(Me.Radio_AppointElec)
        GroupBox21.Controls.Add(Me.Radio_AppointHydrau)
        GroupBox21.Location = New System.Drawing.Point(399, 140)
        GroupBox21.Name = "GroupBox21"
        GroupBox21.Size = New System.Drawing.Size(398, 400)
        GroupBox21.TabIndex = 26
        GroupBox21.TabStop = False
        GroupBox21.Text = "Energie d'appoint"
        Label79.AutoSize = True
        Label79.Location = New System.Drawing.Point(23, 48)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(242, 14)
        Label79.TabIndex = 28
        Label79.Text = "Température de consigne de l'appoint (°C) :"
        Text_TCons_App.Location = New System.Drawing.Point(281, 45)
        Text_TCons_App.Name = "Text_TCons_App"
        Text_TCons_App.Size = New System.Drawing.Size(58, 22)
        Text_TCons_App.TabIndex = 29
        GroupBox_AppointPAC.BackColor = System.Drawing.Color.LightGray
        GroupBox_AppointPAC.Controls.Add(Me.TextBox_HPAC_Haut)
        GroupBox_AppointPAC.Controls.Add(Me.Label110)
        GroupBox_AppointPAC.Controls.Add(Me.TextBox_HPAC_Bas)
        GroupBox_AppointPAC.Controls.Add(Me.Label109)
        GroupBox_AppointPAC.Location = New System.Drawing.Point(6, 311)
        GroupBox_AppointPAC.Name = "GroupBox_AppointPAC"
    End Sub

End Class
